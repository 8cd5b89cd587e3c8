/*
 * Wraps one C1DataRow from the WOevent_PlanInfo table view and gives typed access to its two
 * columns, ordinals 0 and 1, plus null tests, null setters and field-name constants.
 * GetWOEventsRow returns the parent WOEvents row, or null when there is none.
 */
using C1.Data;

namespace lanlalin.DataObjects.ds_WOEvents
{
	public class WOevent_PlanInfoRow
	{
		private C1DataRow _c1DataRow;

		internal WOevent_PlanInfoRow(C1DataRow r)
		{
			_c1DataRow = r;
		}

		public static WOevent_PlanInfoRow Obj(C1DataRow r)
		{
			// make sure this table exists in same DataView as this row (table was not removed)
			return r != null && r.CheckFullRowsetName("ds_WOEvents", "WOevent_PlanInfo")
			? new WOevent_PlanInfoRow(r) : null;
		}

		//A C1.Data.C1DataRow see C1.Data for more information
		public C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "WOevent_PlanInfo"; }
		}

		#region Properties

		//int
		public int WOEventKey
		{
			// Unboxed as int from ordinal 0; test IsWOEventKeyNull first when the key may be
			// empty.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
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
			get { return "WOEventKey"; }
		}


		//string
		public string WOevent_Desc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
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
			// The stored column name "WOevent Desc" has a space where the property has an
			// underscore; use this constant when finding the column by name.
			get { return "WOevent Desc"; }
		}


		#endregion

		#region Relationships

		public WOEventsRow GetWOEventsRow()
		{
			// A null parent from GetParentRow is returned as null, not wrapped.
			C1DataRow r = _c1DataRow.GetParentRow("WOEvents - WOevent_PlanInfo");
			return r == null ? null : new WOEventsRow(r);
		}

		#endregion
	}
}
