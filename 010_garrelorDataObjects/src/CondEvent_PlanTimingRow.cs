using System;
using C1.Data;

namespace garrelor.DataObjects
{
	/// <summary>
	/// C1DataRow over the C1DataTable 'garrelor.CondEvent_PlanTiming'.
	/// </summary>
	public class CondEvent_PlanTimingRow
	{
		C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside construction goes through Obj.
		/// </summary>
		internal CondEvent_PlanTimingRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		/// <summary>
		/// Returns a non-null CondEvent_PlanTimingRow if 'row' refers to a 'CondEvent_PlanTiming'; otherwise null.
		/// </summary>
		public static CondEvent_PlanTimingRow Obj( C1.Data.C1DataRow row )
		{
			// Null for a null row or a row of another table.
			return (row == null || !row.CheckFullRowsetName("", "CondEvent_PlanTiming"))
			       ? null : new CondEvent_PlanTimingRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow this CondEvent_PlanTimingRow is based on.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		/// <summary>
		/// Kept equal to the name tested in Obj.
		/// </summary>
		public static string TableName { get { return "CondEvent_PlanTiming" ; } }
		public int ConditionPlanTimingKey
		{
			// Indexes 0 to 5 follow the schema's column order.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanTimingKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanTimingKeyNull() { return  _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Sets ConditionPlanTimingKey's value to DBNull.
		/// </summary>
		public void SetConditionPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The name of the ConditionPlanTimingKey field.
		/// </summary>
		public static string FieldNameConditionPlanTimingKey { get { return "ConditionPlanTimingKey"; } }
		public int ConditionEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		/// <summary>
		/// Indicates whether ConditionEventKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionEventKeyNull() { return  _c1DataRow.IsFieldValueNull(1); }

		/// <summary>
		/// Sets ConditionEventKey's value to DBNull.
		/// </summary>
		public void SetConditionEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		/// The name of the ConditionEventKey field.
		/// </summary>
		public static string FieldNameConditionEventKey { get { return "ConditionEventKey"; } }
		public int ConditionPlanDayKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanDayKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanDayKeyNull() { return  _c1DataRow.IsFieldValueNull(2); }

		/// <summary>
		/// Sets ConditionPlanDayKey's value to DBNull.
		/// </summary>
		public void SetConditionPlanDayKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		/// <summary>
		/// The name of the ConditionPlanDayKey field.
		/// </summary>
		public static string FieldNameConditionPlanDayKey { get { return "ConditionPlanDayKey"; } }
		public int DayNbr
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		/// <summary>
		/// Indicates whether DayNbr's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsDayNbrNull() { return  _c1DataRow.IsFieldValueNull(3); }

		/// <summary>
		/// Sets DayNbr's value to DBNull.
		/// </summary>
		public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(3); }

		/// <summary>
		/// The name of the DayNbr field.
		/// </summary>
		public static string FieldNameDayNbr { get { return "DayNbr"; } }
		/// <summary>
		/// The stored field name is "Plan Timing" with a space.
		/// </summary>
		public string Plan_Timing
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		/// <summary>
		/// Indicates whether Plan_Timing's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsPlan_TimingNull() { return  _c1DataRow.IsFieldValueNull(4); }

		/// <summary>
		/// Sets Plan_Timing's value to DBNull.
		/// </summary>
		public void SetPlan_TimingNull() { _c1DataRow.SetFieldValueNull(4); }

		/// <summary>
		/// The name of the Plan_Timing field.
		/// </summary>
		public static string FieldNamePlan_Timing { get { return "Plan Timing"; } }
		public string ConditionTimingDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		/// <summary>
		/// Indicates whether ConditionTimingDesc's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionTimingDescNull() { return  _c1DataRow.IsFieldValueNull(5); }

		/// <summary>
		/// Sets ConditionTimingDesc's value to DBNull.
		/// </summary>
		public void SetConditionTimingDescNull() { _c1DataRow.SetFieldValueNull(5); }

		/// <summary>
		/// The name of the ConditionTimingDesc field.
		/// </summary>
		public static string FieldNameConditionTimingDesc { get { return "ConditionTimingDesc"; } }
		/// <summary>
		/// Returns the 'ConditionEventsRow' that is the parent to this
		/// 'CondEvent_PlanTimingRow' through the 
		/// 'ConditionEvents - CondEvent_PlanTiming' relation, or null if it does not exist. 
		/// </summary>
		/// <returns>A non-null 'ConditionEventsRow' if it exists; null otherwise.</returns>
		public ConditionEventsRow GetConditionEventsRow()
		{
			// Returns null when no ConditionEvents parent is linked.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow("ConditionEvents - CondEvent_PlanTiming");
			return (c1Row == null) ? null : new ConditionEventsRow(c1Row);
		}
	}
}
