/*
 * Wraps one row of the ds_recipe_struc RecipeCategories rowset as a typed object. Each property
 * reads or writes a column by its fixed position on the held C1DataRow, and each column has
 * matching Is...Null and Set...Null methods. Obj is the checked way to build a wrapper from a raw
 * row. GetRecipeTypesRow climbs to the owning RecipeTypesRow through the "RecipeTypes -
 * RecipeCategories" relation, which RecipeTypesRow.GetRecipeCategoriesRows walks in the other
 * direction.
 */
namespace dl_recipies.DataObjects.ds_recipe_struc
{
	public class RecipeCategoriesRow
	{
		/// <summary>
		/// The wrapper stores no column values of its own. Every getter, setter and null method
		/// goes through this row, so a change is visible to anything else holding the same row
		/// object.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal RecipeCategoriesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		public static RecipeCategoriesRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null instead of throwing when the row is null or fails the dataset and
			// rowset name check, so callers must test the result before use.
			if ((c1DataRow == null) || !c1DataRow.CheckFullRowsetName("ds_recipe_struc", "RecipeCategories"))
			{
				return null;
			}
			return new RecipeCategoriesRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		public static string TableViewName
		{
			get
			{
				return "RecipeCategories";
			}
		}

		public int RecipeCategoryKey
		{
			get
			{
				// Columns are addressed by position, not by FieldNameRecipeCategoryKey, so
				// positions 0 to 3 must match the rowset's column order. The unboxing cast throws
				// InvalidCastException unless the stored object is a boxed int.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeCategoryKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		public void SetRecipeCategoryKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeCategoryKey
		{
			get
			{
				return "RecipeCategoryKey";
			}
		}

		public int RecipeTypeKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsRecipeTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		public void SetRecipeTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameRecipeTypeKey
		{
			get
			{
				return "RecipeTypeKey";
			}
		}

		public string RecipeCategoryDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsRecipeCategoryDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		public void SetRecipeCategoryDescNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameRecipeCategoryDesc
		{
			get
			{
				return "RecipeCategoryDesc";
			}
		}

		public bool ActiveFlag
		{
			get
			{
				// Unboxes straight to bool. Call IsActiveFlagNull first on rows where the column
				// may be empty, rather than relying on this getter.
				return (bool)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}

		public RecipeTypesRow GetRecipeTypesRow()
		{
			// The relation name is a literal and must match the relation defined in the dataset.
			// RecipeTypesRow exposes the same string as
			// RelationNameRecipeTypes___RecipeCategories.
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("RecipeTypes - RecipeCategories");
			RecipeTypesRow result;
			if (parentRow == null)
			{
				result = null;
			}
			else
			{
				// Wraps the parent through the internal constructor, skipping the rowset check
				// that Obj performs. A missing parent yields null, not an exception.
				result = new RecipeTypesRow(parentRow);
			}
			return result;
		}
	}
}
