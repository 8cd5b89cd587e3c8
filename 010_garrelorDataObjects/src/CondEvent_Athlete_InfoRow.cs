using System;
using C1.Data;

namespace garrelor.DataObjects
{
	/// <summary>
	/// C1DataRow over the C1DataTable 'garrelor.CondEvent_Athlete_Info'.
	/// </summary>
	public class CondEvent_Athlete_InfoRow
	{
		C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so outside callers must use Obj and pass the rowset-name check.
		/// </summary>
		internal CondEvent_Athlete_InfoRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		/// <summary>
		/// Returns a non-null CondEvent_Athlete_InfoRow if 'row' refers to a 'CondEvent_Athlete_Info'; otherwise null.
		/// </summary>
		public static CondEvent_Athlete_InfoRow Obj( C1.Data.C1DataRow row )
		{
			// Null input or a row from another table gives null, so callers must test the result.
			return (row == null || !row.CheckFullRowsetName("", "CondEvent_Athlete_Info"))
			       ? null : new CondEvent_Athlete_InfoRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow this CondEvent_Athlete_InfoRow is based on.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		/// <summary>
		/// Kept in step with the name checked in Obj.
		/// </summary>
		public static string TableName { get { return "CondEvent_Athlete_Info" ; } }
		public int TestGroupSubjectKey
		{
			// Index 0 is the first column; indexes here must follow the schema's column order.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// Indicates whether TestGroupSubjectKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsTestGroupSubjectKeyNull() { return  _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Sets TestGroupSubjectKey's value to DBNull.
		/// </summary>
		public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The name of the TestGroupSubjectKey field.
		/// </summary>
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }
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
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		/// <summary>
		/// Indicates whether AthleteName's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsAthleteNameNull() { return  _c1DataRow.IsFieldValueNull(2); }

		/// <summary>
		/// Sets AthleteName's value to DBNull.
		/// </summary>
		public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(2); }

		/// <summary>
		/// The name of the AthleteName field.
		/// </summary>
		public static string FieldNameAthleteName { get { return "AthleteName"; } }
		public string TestGroupName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		/// <summary>
		/// Indicates whether TestGroupName's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsTestGroupNameNull() { return  _c1DataRow.IsFieldValueNull(3); }

		/// <summary>
		/// Sets TestGroupName's value to DBNull.
		/// </summary>
		public void SetTestGroupNameNull() { _c1DataRow.SetFieldValueNull(3); }

		/// <summary>
		/// The name of the TestGroupName field.
		/// </summary>
		public static string FieldNameTestGroupName { get { return "TestGroupName"; } }
		public DateTime Group_Start_Date
		{
			// Casting to DateTime throws or misbehaves if the value is DBNull, so call
			// IsGroup_Start_DateNull first when the column is nullable.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		/// <summary>
		/// Indicates whether Group_Start_Date's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsGroup_Start_DateNull() { return  _c1DataRow.IsFieldValueNull(4); }

		/// <summary>
		/// Sets Group_Start_Date's value to DBNull.
		/// </summary>
		public void SetGroup_Start_DateNull() { _c1DataRow.SetFieldValueNull(4); }

		/// <summary>
		/// The name of the Group_Start_Date field.
		/// </summary>
		public static string FieldNameGroup_Start_Date { get { return "Group Start Date"; } }
		/// <summary>
		/// Field names with spaces (such as "Group Start Date") differ from the property names; use
		/// the FieldName properties rather than the property names when building filters.
		/// </summary>
		public string StudyName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		/// <summary>
		/// Indicates whether StudyName's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsStudyNameNull() { return  _c1DataRow.IsFieldValueNull(5); }

		/// <summary>
		/// Sets StudyName's value to DBNull.
		/// </summary>
		public void SetStudyNameNull() { _c1DataRow.SetFieldValueNull(5); }

		/// <summary>
		/// The name of the StudyName field.
		/// </summary>
		public static string FieldNameStudyName { get { return "StudyName"; } }
		/// <summary>
		/// Returns the 'CondEvent_PlanDayRow's that are children of this
		/// 'CondEvent_Athlete_InfoRow' through the
		/// 'CondEvent_Athlete_Info - CondEvent_PlanDay' relation. 
		/// </summary>
		/// <returns>An array of 'CondEvent_PlanDayRow's or an empty array if no child rows found.</returns>
		public CondEvent_PlanDayRow[] GetCondEvent_PlanDayRows()
		{
			// GetChildRows is expected to return an array, possibly empty, so the loop below copes
			// with zero children by returning an empty array.
			C1.Data.C1DataRow[] c1Rows = _c1DataRow.GetChildRows("CondEvent_Athlete_Info - CondEvent_PlanDay");
			int len = c1Rows.Length;
			// Each child is wrapped directly without the Obj name check, because the relation
			// already fixes the child table.
			CondEvent_PlanDayRow[] rows = new CondEvent_PlanDayRow[len];
			for (int i=0; i<len; i++) { rows[i] = new CondEvent_PlanDayRow(c1Rows[i]); }
			return rows;
		}

		/// <summary>
		/// The name of the 'CondEvent_Athlete_Info - CondEvent_PlanDay' relation.
		/// </summary>
		public static string RelationNameCondEvent_Athlete_Info___CondEvent_PlanDay { get { return "CondEvent_Athlete_Info - CondEvent_PlanDay"; } }
		/// <summary>
		/// Returns the 'ConditionEventsRow's that are children of this
		/// 'CondEvent_Athlete_InfoRow' through the
		/// 'CondEvent_Athlete_Info - ConditionEvents' relation. 
		/// </summary>
		/// <returns>An array of 'ConditionEventsRow's or an empty array if no child rows found.</returns>
		public ConditionEventsRow[] GetConditionEventsRows()
		{
			// Same pattern as the plan-day relation: an empty child set yields an empty array,
			// never null, from this method.
			C1.Data.C1DataRow[] c1Rows = _c1DataRow.GetChildRows("CondEvent_Athlete_Info - ConditionEvents");
			int len = c1Rows.Length;
			ConditionEventsRow[] rows = new ConditionEventsRow[len];
			for (int i=0; i<len; i++) { rows[i] = new ConditionEventsRow(c1Rows[i]); }
			return rows;
		}

		/// <summary>
		/// The name of the 'CondEvent_Athlete_Info - ConditionEvents' relation.
		/// </summary>
		public static string RelationNameCondEvent_Athlete_Info___ConditionEvents { get { return "CondEvent_Athlete_Info - ConditionEvents"; } }
	}
}
