/*
 * Wraps one C1DataRow of the WOevent_PlanInfo rowset, exposing its two columns by ordinal as typed
 * properties with null test and set methods, plus a lookup of the parent WOEvents row.
 */
namespace lanlalin.DataObjects
{
	
	public class WOevent_PlanInfoRow
	{
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOevent_PlanInfoRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		public static WOevent_PlanInfoRow Obj(C1.Data.C1DataRow row)
		{
			// Returns null for a null row or for a row from another rowset; only WOevent_PlanInfo
			// rows are wrapped.
			if ((row == null) || row.CheckFullRowsetName("", "WOevent_PlanInfo") == false)
				return null;
			return new WOevent_PlanInfoRow(row);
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
				return "WOevent_PlanInfo";
			}
		}
		
		// Pattern for the column WOEventKey
		public int WOEventKey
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
		public bool IsWOEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameWOEventKey
		{
			get
			{
				return "WOEventKey";
			}
		}
		
		// Pattern for the column WOevent Desc
		public string WOevent_Desc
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
		public bool IsWOevent_DescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOevent_DescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameWOevent_Desc
		{
			get
			{
				// The column name has a space where the property name has an underscore, so
				// lookups by name must use this string.
				return "WOevent Desc";
			}
		}
		
		/// <summary>
		/// Returns null when the row has no WOEvents parent through the named relation; the parent
		/// is built with the constructor, with no rowset name check.
		/// </summary>
		public WOEventsRow GetWOEventsRow()
		{
			C1.Data.C1DataRow r;
			r = Row.GetParentRow("WOEvents - WOevent_PlanInfo");
			if ((r == null))
				return null;
			return new WOEventsRow(r);
		}
	}
}
