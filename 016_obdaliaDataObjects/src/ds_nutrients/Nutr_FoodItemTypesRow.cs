/*
 * Typed wrapper over one Nutr_FoodItemTypes row of ds_nutrients with FoodItemTypeKey at ordinal 0
 * and FoodItemTypeDesc at ordinal 1. Each column has a getter, a setter, a null test, a null
 * setter and a name constant. Obj returns a wrapper only for a non-null row that passes
 * CheckFullRowsetName, and otherwise null. Every read and write goes to the wrapped C1DataRow.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_FoodItemTypesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_FoodItemTypesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		public static Nutr_FoodItemTypesRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_FoodItemTypes") ? new Nutr_FoodItemTypesRow(c1Row) : null;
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
				return "Nutr_FoodItemTypes";
			}
		}
		
		/// <summary>
		/// Unboxing cast: the value must be a boxed int. Null is expressed only through
		/// IsFoodItemTypeKeyNull and SetFoodItemTypeKeyNull.
		/// </summary>
		public int FoodItemTypeKey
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
		
		public bool IsFoodItemTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetFoodItemTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameFoodItemTypeKey
		{
			get
			{
				return "FoodItemTypeKey";
			}
		}
		
		public string FoodItemTypeDesc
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
		
		public bool IsFoodItemTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetFoodItemTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameFoodItemTypeDesc
		{
			get
			{
				return "FoodItemTypeDesc";
			}
		}
	}
}

#pragma warning restore 1591
