/*
 * Wraps a RecipeCategories row: int keys at ordinals 0 and 1, a string description at 2 and a bool
 * ActiveFlag at 3. Obj returns null for a null row or one failing the rowset-name check.
 * GetRecipeTypesRow follows the named relation from the RecipeTypes table up to this row's parent
 * type row.
 */
namespace dl_recipies.DataObjects
{
	public class RecipeCategoriesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal RecipeCategoriesRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		public static RecipeCategoriesRow Obj(C1.Data.C1DataRow r )
		{
			if ( r == null || ! r.CheckFullRowsetName( "", "RecipeCategories" ) )
			{
				return null;
			}
			return new RecipeCategoriesRow( r );
		}

		public C1.Data.C1DataRow Row 
		{
			get
			{
				return _c1DataRow;
			}
		}

		public static string TableName 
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
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeCategoryKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(0));
		}

		public void SetRecipeCategoryKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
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
				// Ordinal 1 holds the second int key; the unboxing cast fails unless the column
				// holds a boxed int.
				return (int)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsRecipeTypeKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetRecipeTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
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
				return (string)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsRecipeCategoryDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(2));
		}

		public void SetRecipeCategoryDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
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
				// Unboxing to bool requires a boxed bool; a numeric flag value such as a boxed 0
				// or 1 throws InvalidCastException.
				return (bool)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(3));
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameActiveFlag 
		{
			get
			{
				return "ActiveFlag";
			}
		}

		/// <summary>
		/// Returns null when no parent row exists under the RecipeTypes - RecipeCategories
		/// relation; otherwise wraps it with the internal constructor, skipping the rowset check
		/// Obj applies.
		/// </summary>
		public RecipeTypesRow GetRecipeTypesRow()
		{
			C1.Data.C1DataRow lrRow = _c1DataRow.GetParentRow( "RecipeTypes - RecipeCategories" );
			return ( lrRow == null ) ? null : new RecipeTypesRow( lrRow );
		}
	}
}
