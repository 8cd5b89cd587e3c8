/*
 * Typed wrapper over one Nutr_Elements row of ds_nutrients with two columns: ElementKey at ordinal
 * 0 and ElementDesc at ordinal 1. Each column has a getter, a setter, a null test, a null setter
 * and a name constant. Instances come from Obj, and every value is read from and written to the
 * wrapped C1DataRow.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_ElementsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_ElementsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or one that fails CheckFullRowsetName. The &amp;&amp;
		/// short-circuits, so the check never runs on null.
		/// </summary>
		public static Nutr_ElementsRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_Elements") ? new Nutr_ElementsRow(c1Row) : null;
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
				return "Nutr_Elements";
			}
		}
		
		/// <summary>
		/// Unboxing cast: the value must be a boxed int. Null values are handled only by the two
		/// helpers below it.
		/// </summary>
		public int ElementKey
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
		
		public bool IsElementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetElementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameElementKey
		{
			get
			{
				return "ElementKey";
			}
		}
		
		public string ElementDesc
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
		
		public bool IsElementDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetElementDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameElementDesc
		{
			get
			{
				return "ElementDesc";
			}
		}
	}
}

#pragma warning restore 1591
