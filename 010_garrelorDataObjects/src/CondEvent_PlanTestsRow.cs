using System;
using C1.Data;

namespace garrelor.DataObjects
{
	/// <summary>
	/// C1DataRow over the C1DataTable 'garrelor.CondEvent_PlanTests'.
	/// </summary>
	public class CondEvent_PlanTestsRow
	{
		C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so Obj's rowset-name check guards outside construction.
		/// </summary>
		internal CondEvent_PlanTestsRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		/// <summary>
		/// Returns a non-null CondEvent_PlanTestsRow if 'row' refers to a 'CondEvent_PlanTests'; otherwise null.
		/// </summary>
		public static CondEvent_PlanTestsRow Obj( C1.Data.C1DataRow row )
		{
			// Returns null rather than a wrapper for null input or another table's row.
			return (row == null || !row.CheckFullRowsetName("", "CondEvent_PlanTests"))
			       ? null : new CondEvent_PlanTestsRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow this CondEvent_PlanTestsRow is based on.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		/// <summary>
		/// Must match the rowset name used in Obj.
		/// </summary>
		public static string TableName { get { return "CondEvent_PlanTests" ; } }
		public int ConditionPlanTestKey
		{
			// Indexes 0 to 6 follow the schema's column order.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanTestKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanTestKeyNull() { return  _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Sets ConditionPlanTestKey's value to DBNull.
		/// </summary>
		public void SetConditionPlanTestKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The name of the ConditionPlanTestKey field.
		/// </summary>
		public static string FieldNameConditionPlanTestKey { get { return "ConditionPlanTestKey"; } }
		public int ConditionEventTimingKey
		{
			// Links this test to its ConditionEventTiming parent through the relation used below.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		/// <summary>
		/// Indicates whether ConditionEventTimingKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionEventTimingKeyNull() { return  _c1DataRow.IsFieldValueNull(1); }

		/// <summary>
		/// Sets ConditionEventTimingKey's value to DBNull.
		/// </summary>
		public void SetConditionEventTimingKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		/// The name of the ConditionEventTimingKey field.
		/// </summary>
		public static string FieldNameConditionEventTimingKey { get { return "ConditionEventTimingKey"; } }
		public int ConditionPlanTimingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanTimingKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanTimingKeyNull() { return  _c1DataRow.IsFieldValueNull(2); }

		/// <summary>
		/// Sets ConditionPlanTimingKey's value to DBNull.
		/// </summary>
		public void SetConditionPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		/// <summary>
		/// The name of the ConditionPlanTimingKey field.
		/// </summary>
		public static string FieldNameConditionPlanTimingKey { get { return "ConditionPlanTimingKey"; } }
		public string ConditionPlanName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanName's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanNameNull() { return  _c1DataRow.IsFieldValueNull(3); }

		/// <summary>
		/// Sets ConditionPlanName's value to DBNull.
		/// </summary>
		public void SetConditionPlanNameNull() { _c1DataRow.SetFieldValueNull(3); }

		/// <summary>
		/// The name of the ConditionPlanName field.
		/// </summary>
		public static string FieldNameConditionPlanName { get { return "ConditionPlanName"; } }
		public int DayNbr
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		/// <summary>
		/// Indicates whether DayNbr's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsDayNbrNull() { return  _c1DataRow.IsFieldValueNull(4); }

		/// <summary>
		/// Sets DayNbr's value to DBNull.
		/// </summary>
		public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(4); }

		/// <summary>
		/// The name of the DayNbr field.
		/// </summary>
		public static string FieldNameDayNbr { get { return "DayNbr"; } }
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
		/// The field is stored as "Fitness Test" with a space; use FieldNameFitness_Test for
		/// lookups.
		/// </summary>
		public string Fitness_Test
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		/// <summary>
		/// Indicates whether Fitness_Test's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsFitness_TestNull() { return  _c1DataRow.IsFieldValueNull(6); }

		/// <summary>
		/// Sets Fitness_Test's value to DBNull.
		/// </summary>
		public void SetFitness_TestNull() { _c1DataRow.SetFieldValueNull(6); }

		/// <summary>
		/// The name of the Fitness_Test field.
		/// </summary>
		public static string FieldNameFitness_Test { get { return "Fitness Test"; } }
		/// <summary>
		/// Returns the 'ConditionEventTimingRow' that is the parent to this
		/// 'CondEvent_PlanTestsRow' through the 
		/// 'ConditionEventTiming - CondEvent_PlanTests' relation, or null if it does not exist. 
		/// </summary>
		/// <returns>A non-null 'ConditionEventTimingRow' if it exists; null otherwise.</returns>
		public ConditionEventTimingRow GetConditionEventTimingRow()
		{
			// Null when no ConditionEventTiming parent is linked.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow("ConditionEventTiming - CondEvent_PlanTests");
			return (c1Row == null) ? null : new ConditionEventTimingRow(c1Row);
		}
	}
}
