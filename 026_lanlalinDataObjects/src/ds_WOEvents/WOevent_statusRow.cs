/*
 * Wraps one C1DataRow from the WOevent_status table view and gives typed access to its two
 * columns, ordinals 0 and 1, each with a null test, a null setter and a field-name constant. This
 * class has no relationship methods.
 */
using C1.Data;

namespace lanlalin.DataObjects.ds_WOEvents
{
	public class WOevent_statusRow
	{
		private C1DataRow _c1DataRow;

		internal WOevent_statusRow(C1DataRow r)
		{
			_c1DataRow = r;
		}

		public static WOevent_statusRow Obj(C1DataRow r)
		{
			// make sure this table exists in same DataView as this row (table was not removed)
			return r != null && r.CheckFullRowsetName("ds_WOEvents", "WOevent_status")
			? new WOevent_statusRow(r) : null;
		}

		//A C1.Data.C1DataRow see C1.Data for more information
		public C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "WOevent_status"; }
		}

		#region Properties

		//int
		public int EvenStatusKey
		{
			// The cast unboxes column 0 as int; call IsEvenStatusKeyNull first when the value may
			// be missing.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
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
			get { return "EvenStatusKey"; }
		}


		//string
		public string EventStatusDesc
		{
			// Column 1 is read as a string; a value stored as any other type makes this cast throw
			// InvalidCastException.
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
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
			get { return "EventStatusDesc"; }
		}


		#endregion
	}
}
