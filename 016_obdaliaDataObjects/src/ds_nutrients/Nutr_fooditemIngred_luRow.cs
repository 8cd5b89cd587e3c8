/*
 * Typed wrapper over one Nutr_fooditemIngred_lu row of ds_nutrients with ten columns at ordinals 0
 * to 9. IngredientCookMethodKey is an int, Size and Grams are floats and the rest are strings.
 * Every column has a getter, a setter, a null test, a null setter and a name constant, all using
 * the same ordinal. Several column names contain spaces, unlike their property names. Obj is the
 * public factory, and the wrapper stores nothing but its reference to the C1DataRow.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_fooditemIngred_luRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_fooditemIngred_luRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or one failing CheckFullRowsetName. The short-circuit keeps
		/// the check from running on null.
		/// </summary>
		public static Nutr_fooditemIngred_luRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_fooditemIngred_lu") ? new Nutr_fooditemIngred_luRow(c1Row) : null;
		}
		
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		
		public static string TableViewName
		{
			get
			{
				return "Nutr_fooditemIngred_lu";
			}
		}
		
		/// <summary>
		/// Column 0, unboxed as int, so a null value cannot come through this getter. Use
		/// IsIngredientCookMethodKeyNull to test for it.
		/// </summary>
		public int IngredientCookMethodKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsIngredientCookMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetIngredientCookMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameIngredientCookMethodKey
		{
			get
			{
				return "IngredientCookMethodKey";
			}
		}
		
		public string Ingredient_Name
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsIngredient_NameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetIngredient_NameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameIngredient_Name
		{
			get
			{
				// The column name "Ingredient Name" has a space, while the property uses an
				// underscore. Name-based lookups must use this string.
				return "Ingredient Name";
			}
		}
		
		public string Food_Item
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsFood_ItemNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetFood_ItemNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameFood_Item
		{
			get
			{
				// Again the column name ("Food Item") differs from the property name Food_Item by
				// a space.
				return "Food Item";
			}
		}
		
		public string Conservation
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsConservationNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetConservationNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameConservation
		{
			get
			{
				return "Conservation";
			}
		}
		
		public string Cooked
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsCookedNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetCookedNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameCooked
		{
			get
			{
				return "Cooked";
			}
		}
		
		public string Processed
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsProcessedNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetProcessedNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameProcessed
		{
			get
			{
				return "Processed";
			}
		}
		
		/// <summary>
		/// Column 6 is unboxed as float. Because unboxing never converts, a boxed double here makes
		/// the getter throw InvalidCastException. Size and Grams are independent columns and
		/// nothing here derives one from the other.
		/// </summary>
		public float Size
		{
			get
			{
				return ((float)(_c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsSizeNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetSizeNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameSize
		{
			get
			{
				return "Size";
			}
		}
		
		public string UOM
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsUOMNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetUOMNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameUOM
		{
			get
			{
				return "UOM";
			}
		}
		
		/// <summary>
		/// Column 8, also unboxed as float, with the same exact-type rule as Size. It is tested for
		/// null only through IsGramsNull.
		/// </summary>
		public float Grams
		{
			get
			{
				return ((float)(_c1DataRow.GetFieldValueNotNull(8)));
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}
		
		public bool IsGramsNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetGramsNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameGrams
		{
			get
			{
				return "Grams";
			}
		}
		
		/// <summary>
		/// Column 9 is the last ordinal. A string cast does not convert, so a non-string value
		/// throws InvalidCastException.
		/// </summary>
		public string Manufacturer
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(9)));
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}
		
		public bool IsManufacturerNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetManufacturerNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameManufacturer
		{
			get
			{
				return "Manufacturer";
			}
		}
	}
}

#pragma warning restore 1591
