/*
 * Wraps a RecipeBasic_Category row: an int key at ordinal 0 and four string columns at ordinals 1
 * to 4. Obj applies the null and rowset-name check before wrapping; the constructor itself checks
 * nothing. Each column exposes a typed getter and setter, an Is...Null test, a Set...Null call and
 * a static column-name string.
 */
namespace dl_recipies.DataObjects
{
	public class RecipeBasic_CategoryRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal RecipeBasic_CategoryRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		public static RecipeBasic_CategoryRow Obj(C1.Data.C1DataRow r )
		{
			// Returns null, not an exception, when the row is null or fails the
			// RecipeBasic_Category name check, so callers must test the result.
			if ( r == null || ! r.CheckFullRowsetName( "", "RecipeBasic_Category" ) )
			{
				return null;
			}
			return new RecipeBasic_CategoryRow( r );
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
				return "RecipeBasic_Category";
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

		public string Basic_Type 
		{
			get
			{
				// A null reference passes the string cast unchanged; a non-string object throws
				// InvalidCastException.
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsBasic_TypeNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetBasic_TypeNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// The column names in this class contain spaces, for example Basic Type for the Basic_Type
		/// property, so name-based access must use these strings rather than the property names.
		/// </summary>
		public static string FieldNameBasic_Type 
		{
			get
			{
				return "Basic Type";
			}
		}

		public string Basic_Class 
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

		public bool IsBasic_ClassNull()
		{
			return (_c1DataRow.IsFieldValueNull(2));
		}

		public void SetBasic_ClassNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameBasic_Class 
		{
			get
			{
				return "Basic Class";
			}
		}

		public string Basic_Category 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsBasic_CategoryNull()
		{
			return (_c1DataRow.IsFieldValueNull(3));
		}

		public void SetBasic_CategoryNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameBasic_Category 
		{
			get
			{
				return "Basic Category";
			}
		}

		public string Basic_Category_Description 
		{
			get
			{
				// Ordinal 4 is the last column; the ordinals follow declaration order from 0 to 4.
				return (string)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsBasic_Category_DescriptionNull()
		{
			return (_c1DataRow.IsFieldValueNull(4));
		}

		public void SetBasic_Category_DescriptionNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameBasic_Category_Description 
		{
			get
			{
				return "Basic Category Description";
			}
		}
	}
}
