/*
 * Typed wrapper over one Nutr_fooditems row of ds_nutrients with six columns at ordinals 0 to 5.
 * IngredientKey is an int and the other five are strings. Each column has a getter, a setter, a
 * null test, a null setter and a name constant. Obj returns a wrapper only for a non-null row that
 * passes CheckFullRowsetName, and otherwise null. Values are never cached: every read and write
 * goes to the wrapped C1DataRow.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_fooditemsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_fooditemsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		public static Nutr_fooditemsRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_fooditems") ? new Nutr_fooditemsRow(c1Row) : null;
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
				return "Nutr_fooditems";
			}
		}
		
		/// <summary>
		/// Column 0, unboxed as int, so it needs a boxed int value. A null key can only be seen
		/// through IsIngredientKeyNull.
		/// </summary>
		public int IngredientKey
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
		
		public bool IsIngredientKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetIngredientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameIngredientKey
		{
			get
			{
				return "IngredientKey";
			}
		}
		
		public string CookMethodDesc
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
		
		public bool IsCookMethodDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetCookMethodDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameCookMethodDesc
		{
			get
			{
				return "CookMethodDesc";
			}
		}
		
		public string NutrientDesc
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
		
		public bool IsNutrientDescNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetNutrientDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameNutrientDesc
		{
			get
			{
				return "NutrientDesc";
			}
		}
		
		public string ConservationMethodDesc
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
		
		public bool IsConservationMethodDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetConservationMethodDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameConservationMethodDesc
		{
			get
			{
				return "ConservationMethodDesc";
			}
		}

		/// <summary>
		/// Column 4. Its column name is "Food Item Desc" with spaces, as FieldNameFood_Item_Desc
		/// returns, not the underscored property name.
		/// </summary>
		public string Food_Item_Desc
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
		
		public bool IsFood_Item_DescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetFood_Item_DescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameFood_Item_Desc
		{
			get
			{
				return "Food Item Desc";
			}
		}
		
		/// <summary>
		/// Column 5 is the last ordinal. The string cast throws InvalidCastException for a
		/// non-string value, and null is tested through IsNutrientTypeDescNull.
		/// </summary>
		public string NutrientTypeDesc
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
		
		public bool IsNutrientTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetNutrientTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameNutrientTypeDesc
		{
			get
			{
				return "NutrientTypeDesc";
			}
		}
	}
}

#pragma warning restore 1591
