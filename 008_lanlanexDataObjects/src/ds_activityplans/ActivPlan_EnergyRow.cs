/*
 * Maps one ActivPlan_Energy row to typed members: two int keys, the VigorDesc text and the
 * METLevel float at ordinals 0 to 3, each read and written on the wrapped C1DataRow.
 * GetActivityPlanActivitiesRow follows a named relation from this row up to its
 * ActivityPlanActivities parent.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class ActivPlan_EnergyRow

	/// <summary>
	/// ActivPlan_Energy row object
	/// </summary>
	public class ActivPlan_EnergyRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal ActivPlan_EnergyRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns null for a null row or one whose rowset is not
		/// ds_activityplans/ActivPlan_Energy, so wrappers made here always point at this view.
		/// </summary>
		public static ActivPlan_EnergyRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","ActivPlan_Energy")) 
				? null : new ActivPlan_EnergyRow( dr);
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "ActivPlan_Energy"; }}	

		public int ActivityEnergyKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		public bool IsActivityEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityEnergyKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameActivityEnergyKey { get { return "ActivityEnergyKey"; }}

		public int ActivityPlanActivitykey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsActivityPlanActivitykeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityPlanActivitykeyNull() { _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameActivityPlanActivitykey { get { return "ActivityPlanActivitykey"; }}

		public string VigorDesc {
			get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue( 2, value); }
		}
		public bool IsVigorDescNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetVigorDescNull() { _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameVigorDesc { get { return "VigorDesc"; }}

		public float METLevel {
			// The cast is an unboxing to float, which needs the stored value to be a boxed float
			// exactly; a boxed double such as 3.5 throws InvalidCastException rather than being
			// converted.
			get { return (float) _c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue( 3, value); }
		}
		public bool IsMETLevelNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetMETLevelNull() { _c1DataRow.SetFieldValueNull(3); }

		public static string FieldNameMETLevel { get { return "METLevel"; }}

		public ActivityPlanActivitiesRow GetActivityPlanActivitiesRow() {
			// The relation name must match the schema's text exactly, spaces around the hyphen
			// included; when no parent is found the method returns null instead of a wrapper
			// around null.
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ActivityPlanActivities - ActivPlan_Energy");
			return r == null ? null : new ActivityPlanActivitiesRow( r);
		}
	}

	#endregion class ActivPlan_EnergyRow
}

#pragma warning restore 1591
