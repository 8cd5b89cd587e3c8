/*
 * Gives typed access to one row of the ActivPlan_ActivityInfo view in ds_activityplans. Each
 * property reads or writes a column by its ordinal through the wrapped C1DataRow, the Is...Null
 * and Set...Null pairs handle null, and static FieldName strings give the column names. The
 * wrapper holds no data of its own, so every read and write goes straight to the shared row.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class ActivPlan_ActivityInfoRow

	/// <summary>
	/// ActivPlan_ActivityInfo row object
	/// </summary>
	public class ActivPlan_ActivityInfoRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal ActivPlan_ActivityInfoRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Yields null instead of a wrapper when dr is null or CheckFullRowsetName rejects it for
		/// this dataset and view, so callers must test the result; the internal constructor skips
		/// this check.
		/// </summary>
		public static ActivPlan_ActivityInfoRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","ActivPlan_ActivityInfo")) 
				? null : new ActivPlan_ActivityInfoRow( dr);
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "ActivPlan_ActivityInfo"; }}	

		public int ActivityPlanActivitykey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		public bool IsActivityPlanActivitykeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityPlanActivitykeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameActivityPlanActivitykey { get { return "ActivityPlanActivitykey"; }}

		public string Activity {
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsActivityNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityNull() { _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameActivity { get { return "Activity"; }}

		public ActivityPlanActivitiesRow GetActivityPlanActivitiesRow() {
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ActivityPlanActivities - ActivPlan_ActivityInfo");
			return r == null ? null : new ActivityPlanActivitiesRow( r);
		}
	}

	#endregion class ActivPlan_ActivityInfoRow
}

#pragma warning restore 1591
