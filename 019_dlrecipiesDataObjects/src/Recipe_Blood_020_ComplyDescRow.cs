/*
 * Wraps a Recipe_Blood_020_ComplyDesc row: three int keys at ordinals 0 to 2 followed by two
 * string descriptions at 3 and 4. Obj is the checked factory, returning null unless the row is
 * non-null and passes this rowset's name check. Two lookups climb named relations to parent rows,
 * one in Ingredients and one in Recipes, each returning null when no parent exists.
 */
namespace dl_recipies.DataObjects
{
	public class Recipe_Blood_020_ComplyDescRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Recipe_Blood_020_ComplyDescRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		public static Recipe_Blood_020_ComplyDescRow Obj(C1.Data.C1DataRow r )
		{
			if ( r == null || ! r.CheckFullRowsetName( "", "Recipe_Blood_020_ComplyDesc" ) )
			{
				return null;
			}
			return new Recipe_Blood_020_ComplyDescRow( r );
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
				return "Recipe_Blood_020_ComplyDesc";
			}
		}

		public int RecipeKey 
		{
			get
			{
				// All three int columns unbox, so each must hold a boxed int; a boxed long would
				// throw InvalidCastException.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(0));
		}

		public void SetRecipeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeKey 
		{
			get
			{
				return "RecipeKey";
			}
		}

		public int ComplianceKey 
		{
			get
			{
				return (int)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsComplianceKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetComplianceKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameComplianceKey 
		{
			get
			{
				return "ComplianceKey";
			}
		}

		public int BloodTypeKey 
		{
			get
			{
				return (int)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsBloodTypeKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(2));
		}

		public void SetBloodTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameBloodTypeKey 
		{
			get
			{
				return "BloodTypeKey";
			}
		}

		public string BloodTypeDesc 
		{
			get
			{
				// A null reference passes the string cast; a non-string object throws
				// InvalidCastException.
				return (string)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsBloodTypeDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(3));
		}

		public void SetBloodTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameBloodTypeDesc 
		{
			get
			{
				return "BloodTypeDesc";
			}
		}

		public string ComplianceDesc 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsComplianceDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(4));
		}

		public void SetComplianceDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameComplianceDesc 
		{
			get
			{
				return "ComplianceDesc";
			}
		}

		/// <summary>
		/// Follows the Ingredients relation to this row's parent; a null from GetParentRow becomes
		/// null here, otherwise the row is wrapped with no rowset-name check.
		/// </summary>
		public IngredientsRow GetIngredientsRow()
		{
			C1.Data.C1DataRow lrRow = _c1DataRow.GetParentRow( "Ingredients - Recipe_Blood_020_ComplyDesc" );
			return ( lrRow == null ) ? null : new IngredientsRow( lrRow );
		}

		/// <summary>
		/// Same pattern through the Recipes relation; the two parents are looked up independently,
		/// and either may be null.
		/// </summary>
		public RecipesRow GetRecipesRow()
		{
			C1.Data.C1DataRow lrRow = _c1DataRow.GetParentRow( "Recipes - Recipe_Blood_020_ComplyDesc" );
			return ( lrRow == null ) ? null : new RecipesRow( lrRow );
		}
	}
}
