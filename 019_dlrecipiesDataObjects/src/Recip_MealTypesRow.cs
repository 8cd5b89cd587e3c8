/*
 * Wraps a Recip_MealTypes row with typed access to an int key at ordinal 0 and a string
 * description at ordinal 1. Obj returns null for a null row or one failing the rowset-name check.
 * GetRecipesRows follows the named parent-child relation to this meal type's recipe rows and wraps
 * each one in a RecipesRow.
 */
namespace dl_recipies.DataObjects
{
	public class Recip_MealTypesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Recip_MealTypesRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		public static Recip_MealTypesRow Obj(C1.Data.C1DataRow r )
		{
			if ( r == null || ! r.CheckFullRowsetName( "", "Recip_MealTypes" ) )
			{
				return null;
			}
			return new Recip_MealTypesRow( r );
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
				return "Recip_MealTypes";
			}
		}

		public int MealTypeKey 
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

		public bool IsMealTypeKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(0));
		}

		public void SetMealTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameMealTypeKey 
		{
			get
			{
				return "MealTypeKey";
			}
		}

		public string MealTypeDesc 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsMealTypeDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetMealTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameMealTypeDesc 
		{
			get
			{
				return "MealTypeDesc";
			}
		}

		/// <summary>
		/// Builds one wrapper per child row, in the order GetChildRows returns them; with no
		/// children the result is a zero-length array. Each child is wrapped with the internal
		/// constructor, so no rowset-name check is applied to it.
		/// </summary>
		public RecipesRow[] GetRecipesRows()
		{
			C1.Data.C1DataRow[] lcrContent = _c1DataRow.GetChildRows( "Recip_MealTypes - Recipes" );
			int nc = lcrContent.Length;
			RecipesRow[] lctContent = new RecipesRow[ (uint)nc ];
			for ( int lxC = 0; lxC < nc; lxC++ )
			{
				lctContent[lxC] = new RecipesRow( lcrContent[lxC] );
			}

			return lctContent;
		}

		public static string RelationNameRecip_MealTypes___Recipes 
		{
			get
			{
				return "Recip_MealTypes - Recipes";
			}
		}
	}
}
