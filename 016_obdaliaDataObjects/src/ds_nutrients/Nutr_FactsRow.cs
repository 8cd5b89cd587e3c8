/*
 * Typed wrapper over one Nutr_Facts row of ds_nutrients with three columns: FactKey at ordinal 0,
 * then FactDesc at 1 and FactUOMDesc at 2. Each column has a getter, a setter, a null test, a null
 * setter and a name constant. Obj returns a wrapper only for a non-null row that passes
 * CheckFullRowsetName, and otherwise null. The wrapper keeps no values of its own.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_FactsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_FactsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		public static Nutr_FactsRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_Facts") ? new Nutr_FactsRow(c1Row) : null;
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
				return "Nutr_Facts";
			}
		}
		
		/// <summary>
		/// Unboxing cast to int, so a null column must be tested with IsFactKeyNull because an int
		/// cannot hold it.
		/// </summary>
		public int FactKey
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
		
		public bool IsFactKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetFactKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameFactKey
		{
			get
			{
				return "FactKey";
			}
		}
		
		public string FactDesc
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
		
		public bool IsFactDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetFactDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameFactDesc
		{
			get
			{
				return "FactDesc";
			}
		}
		
		/// <summary>
		/// The cast to string does not convert, so a value of any other type throws
		/// InvalidCastException. The ordinal 2 here must agree with the one in IsFactUOMDescNull
		/// and SetFactUOMDescNull.
		/// </summary>
		public string FactUOMDesc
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
		
		public bool IsFactUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetFactUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameFactUOMDesc
		{
			get
			{
				return "FactUOMDesc";
			}
		}
	}
}

#pragma warning restore 1591
