/*
 * Gives typed access to an ActivityPlanEnergy row: three int keys at ordinals 0 to 2, a Notes
 * string and a DefaultFlag bool, all forwarded to the wrapped C1DataRow.
 * GetActivityPlanActivitiesRow reaches the parent ActivityPlanActivities row through a named
 * relation.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class ActivityPlanEnergyRow

	/// <summary>
	/// ActivityPlanEnergy row object
	/// </summary>
	public class ActivityPlanEnergyRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal ActivityPlanEnergyRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns null for a null row or one from any rowset other than
		/// ds_activityplans/ActivityPlanEnergy.
		/// </summary>
		public static ActivityPlanEnergyRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","ActivityPlanEnergy")) 
				? null : new ActivityPlanEnergyRow( dr);
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "ActivityPlanEnergy"; }}	

		public int ActivityPlanEnergyKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		public bool IsActivityPlanEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityPlanEnergyKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameActivityPlanEnergyKey { get { return "ActivityPlanEnergyKey"; }}

		/// <summary>
		/// Spelled ActivityPlanActivityKey with a capital K here, while ActivPlan_EnergyRow spells
		/// its field ActivityPlanActivitykey; each FieldName string keeps its own spelling, so use
		/// those strings rather than retyping the name.
		/// </summary>
		public int ActivityPlanActivityKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsActivityPlanActivityKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityPlanActivityKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameActivityPlanActivityKey { get { return "ActivityPlanActivityKey"; }}

		public int ActivityEnergyKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue( 2, value); }
		}
		public bool IsActivityEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActivityEnergyKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameActivityEnergyKey { get { return "ActivityEnergyKey"; }}

		/// <summary>
		/// Notes at ordinal 3 sits before DefaultFlag at 4; swapping those columns in the view
		/// would make both getters fail their casts.
		/// </summary>
		public string Notes {
			get { return (string) _c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue( 3, value); }
		}
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(3); }

		public static string FieldNameNotes { get { return "Notes"; }}

		/// <summary>
		/// The cast unboxes to bool, so the stored value must be a boxed bool; a numeric 0 or 1 in
		/// the column throws InvalidCastException.
		/// </summary>
		public bool DefaultFlag {
			get { return (bool) _c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue( 4, value); }
		}
		public bool IsDefaultFlagNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetDefaultFlagNull() { _c1DataRow.SetFieldValueNull(4); }

		public static string FieldNameDefaultFlag { get { return "DefaultFlag"; }}

		public ActivityPlanActivitiesRow GetActivityPlanActivitiesRow() {
			// The relation name must match the schema exactly; a row with no parent gives null.
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ActivityPlanActivities - ActivityPlanEnergy");
			return r == null ? null : new ActivityPlanActivitiesRow( r);
		}
	}

	#endregion class ActivityPlanEnergyRow
}

#pragma warning restore 1591
