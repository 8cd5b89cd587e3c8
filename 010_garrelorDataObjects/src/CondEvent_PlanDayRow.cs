using System;
using C1.Data;

namespace garrelor.DataObjects
{
	/// <summary>
	/// C1DataRow over the C1DataTable 'garrelor.CondEvent_PlanDay'.
	/// </summary>
	public class CondEvent_PlanDayRow
	{
		C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so that outside code obtains wrappers only through Obj.
		/// </summary>
		internal CondEvent_PlanDayRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		/// <summary>
		/// Returns a non-null CondEvent_PlanDayRow if 'row' refers to a 'CondEvent_PlanDay'; otherwise null.
		/// </summary>
		public static CondEvent_PlanDayRow Obj( C1.Data.C1DataRow row )
		{
			// Null for a null row or a row of any other table.
			return (row == null || !row.CheckFullRowsetName("", "CondEvent_PlanDay"))
			       ? null : new CondEvent_PlanDayRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow this CondEvent_PlanDayRow is based on.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		/// <summary>
		/// Same name as checked in Obj; keep them together.
		/// </summary>
		public static string TableName { get { return "CondEvent_PlanDay" ; } }
		public int ConditionPlanDayKey
		{
			// Column indexes 0 to 4 must follow the schema order.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanDayKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanDayKeyNull() { return  _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Sets ConditionPlanDayKey's value to DBNull.
		/// </summary>
		public void SetConditionPlanDayKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The name of the ConditionPlanDayKey field.
		/// </summary>
		public static string FieldNameConditionPlanDayKey { get { return "ConditionPlanDayKey"; } }
		public int AthleteKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		/// <summary>
		/// Indicates whether AthleteKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsAthleteKeyNull() { return  _c1DataRow.IsFieldValueNull(1); }

		/// <summary>
		/// Sets AthleteKey's value to DBNull.
		/// </summary>
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		/// The name of the AthleteKey field.
		/// </summary>
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
		public int DayNbr
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		/// <summary>
		/// Indicates whether DayNbr's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsDayNbrNull() { return  _c1DataRow.IsFieldValueNull(2); }

		/// <summary>
		/// Sets DayNbr's value to DBNull.
		/// </summary>
		public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(2); }

		/// <summary>
		/// The name of the DayNbr field.
		/// </summary>
		public static string FieldNameDayNbr { get { return "DayNbr"; } }
		/// <summary>
		/// Stored under the field name "Plan Day" with a space.
		/// </summary>
		public string Plan_Day
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		/// <summary>
		/// Indicates whether Plan_Day's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsPlan_DayNull() { return  _c1DataRow.IsFieldValueNull(3); }

		/// <summary>
		/// Sets Plan_Day's value to DBNull.
		/// </summary>
		public void SetPlan_DayNull() { _c1DataRow.SetFieldValueNull(3); }

		/// <summary>
		/// The name of the Plan_Day field.
		/// </summary>
		public static string FieldNamePlan_Day { get { return "Plan Day"; } }
		public string ConditionPlanName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanName's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanNameNull() { return  _c1DataRow.IsFieldValueNull(4); }

		/// <summary>
		/// Sets ConditionPlanName's value to DBNull.
		/// </summary>
		public void SetConditionPlanNameNull() { _c1DataRow.SetFieldValueNull(4); }

		/// <summary>
		/// The name of the ConditionPlanName field.
		/// </summary>
		public static string FieldNameConditionPlanName { get { return "ConditionPlanName"; } }
		/// <summary>
		/// Returns the 'CondEvent_Athlete_InfoRow' that is the parent to this
		/// 'CondEvent_PlanDayRow' through the 
		/// 'CondEvent_Athlete_Info - CondEvent_PlanDay' relation, or null if it does not exist. 
		/// </summary>
		/// <returns>A non-null 'CondEvent_Athlete_InfoRow' if it exists; null otherwise.</returns>
		public CondEvent_Athlete_InfoRow GetCondEvent_Athlete_InfoRow()
		{
			// The relation name must match the schema; null is returned when the plan day has no
			// linked athlete-info parent.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow("CondEvent_Athlete_Info - CondEvent_PlanDay");
			return (c1Row == null) ? null : new CondEvent_Athlete_InfoRow(c1Row);
		}
	}
}
