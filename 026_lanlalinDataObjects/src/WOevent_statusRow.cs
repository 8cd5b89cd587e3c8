/*
 * Wraps one C1DataRow of the WOevent_status rowset, exposing its two columns, by ordinal, as typed
 * properties with null test and set methods; unlike the other row classes here it has no relation
 * navigation.
 */
namespace lanlalin.DataObjects
{
	
	public class WOevent_statusRow
	{
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOevent_statusRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null for a null row or for a row whose rowset is not WOevent_status.
		/// </summary>
		public static WOevent_statusRow Obj(C1.Data.C1DataRow row)
		{
			if ((row == null) || row.CheckFullRowsetName("", "WOevent_status") == false)
				return null;
			return new WOevent_statusRow(row);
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
				return "WOevent_status";
			}
		}
		
		// Pattern for the column EvenStatusKey
		public int EvenStatusKey
		{
			get
			{
				// Column 0 is unboxed to int, so test IsEvenStatusKeyNull first when the key may
				// be null.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsEvenStatusKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetEvenStatusKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameEvenStatusKey
		{
			get
			{
				return "EvenStatusKey";
			}
		}
		
		// Pattern for the column EventStatusDesc
		public string EventStatusDesc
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
		public bool IsEventStatusDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetEventStatusDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameEventStatusDesc
		{
			get
			{
				return "EventStatusDesc";
			}
		}
	}
}
