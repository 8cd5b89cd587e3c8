/*
 * Typed view over one RecipeTypes row of ds_recipe_struc, the middle level of the hierarchy.
 * Properties map to column positions 0 to 6 of the held C1DataRow, with Is...Null and Set...Null
 * methods per column. GetRecipeClassesRow climbs to the parent class through "RecipeClasses -
 * RecipeTypes", and GetRecipeCategoriesRows descends to category rows through "RecipeTypes -
 * RecipeCategories". Obj validates a raw row before wrapping it.
 */
namespace dl_recipies.DataObjects.ds_recipe_struc
{
	public class RecipeTypesRow
	{
		/// <summary>
		/// Every accessor delegates to this row. The wrapper holds nothing else.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal RecipeTypesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		public static RecipeTypesRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null for a null row or one whose dataset and rowset names fail the check.
			if ((c1DataRow == null) || !c1DataRow.CheckFullRowsetName("ds_recipe_struc", "RecipeTypes"))
			{
				return null;
			}
			return new RecipeTypesRow(c1DataRow);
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
				return "RecipeTypes";
			}
		}

		public int RecipeTypeKey
		{
			get
			{
				// Unboxes position 0 to int. Any other stored type throws InvalidCastException.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		public void SetRecipeTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeTypeKey
		{
			get
			{
				return "RecipeTypeKey";
			}
		}

		public int RecipeClassKey
		{
			get
			{
				// RecipeClassKey sits at position 1 here but at position 0 in RecipeClassesRow.
				// Indexes are per rowset and cannot be copied between wrappers.
				return (int)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsRecipeClassKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		public void SetRecipeClassKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameRecipeClassKey
		{
			get
			{
				return "RecipeClassKey";
			}
		}

		public bool ActiveFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}

		public string RecipeTypeDesc
		{
			get
			{
				// The description sits at position 3, after ActiveFlag at 2. This differs from
				// RecipeCategoriesRow, where the description is at 2 and ActiveFlag at 3.
				return (string)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsRecipeTypeDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		public void SetRecipeTypeDescNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameRecipeTypeDesc
		{
			get
			{
				return "RecipeTypeDesc";
			}
		}

		public bool PrefabFlag
		{
			get
			{
				// The bool flags at positions 2, 4, 5 and 6 unbox straight to bool. Check the
				// matching Is...Null method before reading a column that may be empty.
				return (bool)this._c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsPrefabFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}

		public void SetPrefabFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNamePrefabFlag
		{
			get
			{
				return "PrefabFlag";
			}
		}

		public bool RawFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsRawFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}

		public void SetRawFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameRawFlag
		{
			get
			{
				return "RawFlag";
			}
		}

		public bool BeverageFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsBeverageFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}

		public void SetBeverageFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameBeverageFlag
		{
			get
			{
				return "BeverageFlag";
			}
		}

		public RecipeClassesRow GetRecipeClassesRow()
		{
			// The relation literal must equal
			// RecipeClassesRow.RelationNameRecipeClasses___RecipeTypes. A missing parent returns
			// null.
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("RecipeClasses - RecipeTypes");
			RecipeClassesRow result;
			if (parentRow == null)
			{
				result = null;
			}
			else
			{
				result = new RecipeClassesRow(parentRow);
			}
			return result;
		}

		public RecipeCategoriesRow[] GetRecipeCategoriesRows()
		{
			// Returns a zero-length array when there are no category rows. Each child is wrapped
			// in GetChildRows order without Obj's rowset check.
			C1.Data.C1DataRow[] c1DataRows = this._c1DataRow.GetChildRows("RecipeTypes - RecipeCategories");
			int count = c1DataRows.Length;
			RecipeCategoriesRow[] recipeCategoriesRows = new RecipeCategoriesRow[count];
			for (int i = 0; i < count; i++)
			{
				recipeCategoriesRows[i] = new RecipeCategoriesRow(c1DataRows[i]);
			}
			return recipeCategoriesRows;
		}

		/// <summary>
		/// The same string is used as a literal in GetRecipeCategoriesRows and
		/// RecipeCategoriesRow.GetRecipeTypesRow, so all three must stay equal.
		/// </summary>
		public static string RelationNameRecipeTypes___RecipeCategories
		{
			get
			{
				return "RecipeTypes - RecipeCategories";
			}
		}
	}
}
