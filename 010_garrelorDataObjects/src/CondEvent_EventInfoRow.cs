using System;
using C1.Data;

namespace garrelor.DataObjects
{
	/// <summary>
	/// C1DataRow over the C1DataTable 'garrelor.CondEvent_EventInfo'.
	/// </summary>
	public class CondEvent_EventInfoRow
	{
		C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so only Obj, after its name check, creates wrappers from outside.
		/// </summary>
		internal CondEvent_EventInfoRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		/// <summary>
		/// Returns a non-null CondEvent_EventInfoRow if 'row' refers to a 'CondEvent_EventInfo'; otherwise null.
		/// </summary>
		public static CondEvent_EventInfoRow Obj( C1.Data.C1DataRow row )
		{
			// Returns null for a null row or one from another table.
			return (row == null || !row.CheckFullRowsetName("", "CondEvent_EventInfo"))
			       ? null : new CondEvent_EventInfoRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow this CondEvent_EventInfoRow is based on.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		/// <summary>
		/// Must stay equal to the name checked in Obj.
		/// </summary>
		public static string TableName { get { return "CondEvent_EventInfo" ; } }
		public int ConditionEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// Indicates whether ConditionEventKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionEventKeyNull() { return  _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Sets ConditionEventKey's value to DBNull.
		/// </summary>
		public void SetConditionEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The name of the ConditionEventKey field.
		/// </summary>
		public static string FieldNameConditionEventKey { get { return "ConditionEventKey"; } }
		/// <summary>
		/// The stored field name is "Event Plan Desc" with spaces; FieldNameEvent_Plan_Desc gives
		/// the exact name.
		/// </summary>
		public string Event_Plan_Desc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		/// <summary>
		/// Indicates whether Event_Plan_Desc's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsEvent_Plan_DescNull() { return  _c1DataRow.IsFieldValueNull(1); }

		/// <summary>
		/// Sets Event_Plan_Desc's value to DBNull.
		/// </summary>
		public void SetEvent_Plan_DescNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		/// The name of the Event_Plan_Desc field.
		/// </summary>
		public static string FieldNameEvent_Plan_Desc { get { return "Event Plan Desc"; } }
		/// <summary>
		/// Returns the 'ConditionEventsRow' that is the parent to this
		/// 'CondEvent_EventInfoRow' through the 
		/// 'ConditionEvents - CondEvent_EventInfo' relation, or null if it does not exist. 
		/// </summary>
		/// <returns>A non-null 'ConditionEventsRow' if it exists; null otherwise.</returns>
		public ConditionEventsRow GetConditionEventsRow()
		{
			// Null when this row has no linked ConditionEvents parent.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow("ConditionEvents - CondEvent_EventInfo");
			return (c1Row == null) ? null : new ConditionEventsRow(c1Row);
		}
	}
}
