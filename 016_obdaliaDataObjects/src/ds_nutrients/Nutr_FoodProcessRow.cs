/*
 * Typed wrapper over one Nutr_FoodProcess row of ds_nutrients with FoodProcessingKey at ordinal 0
 * and FoodProcessingDesc at ordinal 1. Each column has a getter, a setter, a null test, a null
 * setter and a name constant. Obj is the public factory and gives null for a null row or one that
 * fails CheckFullRowsetName. All values are held by the wrapped C1DataRow.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_FoodProcessRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_FoodProcessRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		public static Nutr_FoodProcessRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_FoodProcess") ? new Nutr_FoodProcessRow(c1Row) : null;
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
				return "Nutr_FoodProcess";
			}
		}
		
		/// <summary>
		/// The int getter unboxes, so it needs a boxed int value. A null column is detected only
		/// through IsFoodProcessingKeyNull.
		/// </summary>
		public int FoodProcessingKey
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
		
		public bool IsFoodProcessingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetFoodProcessingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameFoodProcessingKey
		{
			get
			{
				return "FoodProcessingKey";
			}
		}
		
		public string FoodProcessingDesc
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
		
		public bool IsFoodProcessingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetFoodProcessingDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameFoodProcessingDesc
		{
			get
			{
				return "FoodProcessingDesc";
			}
		}
	}
}

#pragma warning restore 1591
