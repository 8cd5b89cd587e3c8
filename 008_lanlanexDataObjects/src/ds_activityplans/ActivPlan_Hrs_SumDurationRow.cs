/*
 * Exposes one ActivPlan_Hrs_SumDuration row as a timing key plus two int duration totals, read and
 * written by ordinal on the wrapped C1DataRow. GetActivityPlanTimingRow reaches the parent timing
 * row through a named relation.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class ActivPlan_Hrs_SumDurationRow

	/// <summary>
	/// ActivPlan_Hrs_SumDuration row object
	/// </summary>
	public class ActivPlan_Hrs_SumDurationRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal ActivPlan_Hrs_SumDurationRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// A null row, or a row from a different rowset, gives null out.
		/// </summary>
		public static ActivPlan_Hrs_SumDurationRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","ActivPlan_Hrs_SumDuration")) 
				? null : new ActivPlan_Hrs_SumDurationRow( dr);
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "ActivPlan_Hrs_SumDuration"; }}	

		public int ActivityPlanTimingKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		public bool IsActivityPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameActivityPlanTimingKey { get { return "ActivityPlanTimingKey"; }}

		/// <summary>
		/// Read by position 1, not by name, so the spaced column name below does not affect this
		/// getter.
		/// </summary>
		public int Hrs_Sum_Duration {
			get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsHrs_Sum_DurationNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetHrs_Sum_DurationNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		/// The column name has spaces where the property has underscores, so code building column
		/// names must use this string rather than the property name; Sum_Duration below follows the
		/// same pattern.
		/// </summary>
		public static string FieldNameHrs_Sum_Duration { get { return "Hrs Sum Duration"; }}

		public int Sum_Duration {
			get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue( 2, value); }
		}
		public bool IsSum_DurationNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetSum_DurationNull() { _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameSum_Duration { get { return "Sum Duration"; }}

		public ActivityPlanTimingRow GetActivityPlanTimingRow() {
			// A missing parent yields null, so callers must check before using the result.
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ActivityPlanTiming - ActivPlan_Hrs_SumDuration");
			return r == null ? null : new ActivityPlanTimingRow( r);
		}
	}

	#endregion class ActivPlan_Hrs_SumDurationRow
}

#pragma warning restore 1591
