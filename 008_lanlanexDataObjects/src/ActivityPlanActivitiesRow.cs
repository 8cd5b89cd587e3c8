/*
 * Wraps a C1DataRow of the ActivityPlanActivities rowset, exposing six typed columns at field
 * positions 0 through 5 and links to related rows. It joins the plan rows to the event rows: its
 * GetActivityEventActivitiesRows relation is the same one ActivityEventActivitiesRow follows
 * upward, and its ActivityPlanEnergy children lead on to ActivityEventDurationRow. Parent lookups
 * go to Activities and ActivityPlanTiming. As in the other row classes, setters write through to
 * the wrapped row and child getters build fresh arrays on each call.
 */
using C1.Data;

namespace lanlanex.DataObjects {
	public class ActivityPlanActivitiesRow {
		private C1DataRow _c1DataRow;

		internal ActivityPlanActivitiesRow(C1DataRow c1DataRow_) {
			_c1DataRow = c1DataRow_;
		}

		/// <summary>
		/// Returns null for a null row or one outside the "ActivityPlanActivities" rowset, so
		/// callers must check the result.
		/// </summary>
		public static ActivityPlanActivitiesRow Obj(C1.Data.C1DataRow c1DataRow_) {
			if (c1DataRow_ == null || !c1DataRow_.CheckFullRowsetName("", "ActivityPlanActivities"))
				return null;
			return new ActivityPlanActivitiesRow(c1DataRow_);
		}

		public C1DataRow Row { get { return _c1DataRow; } }
		public static string TableName { get { return "ActivityPlanActivities"; } }

		public int ActivityPlanActivitykey { 
			// The key is spelled ActivityPlanActivitykey here, while ActivityEventActivitiesRow
			// and ActivityPlanEnergyRow use ActivityPlanActivityKey; code that addresses columns
			// by name must use the spelling from each class's FieldName property.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		public bool IsActivityPlanActivitykeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityPlanActivitykeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameActivityPlanActivitykey { get { return "ActivityPlanActivitykey"; } }

		public int ActivityPlanTimingKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsActivityPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameActivityPlanTimingKey { get { return "ActivityPlanTimingKey"; } }

		public bool ActiveFlag { 
			// ActiveFlag is a non-nullable bool, so it cannot report a null column; use
			// IsActiveFlagNull to tell the cases apart.
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

		public int ActivityKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsActivityKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetActivityKeyNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameActivityKey { get { return "ActivityKey"; } }

		public string Notes { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameNotes { get { return "Notes"; } }

		public int PlannedDuration { 
			// PlannedDuration is an int here, whereas ActivityEventDurationRow.Duration is a
			// float, so comparing the two needs a conversion.
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsPlannedDurationNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetPlannedDurationNull() { _c1DataRow.SetFieldValueNull(5); }
		public static string FieldNamePlannedDuration { get { return "PlannedDuration"; } }


		public ActivitiesRow GetActivitiesRow() {
			// Returns null when the row has no parent in Activities under this relation.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("Activities - ActivityPlanActivities");
			return (c1DataRow == null) ? null : new ActivitiesRow(c1DataRow);
		}

		public ActivityEventActivitiesRow[] GetActivityEventActivitiesRows() {
			// Each call re-reads and re-wraps the children; zero children give an empty array.
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityPlanActivities - ActivityEventActivities");
			int len = childRows.Length;
			ActivityEventActivitiesRow [] rows = new ActivityEventActivitiesRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivityEventActivitiesRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityPlanActivities___ActivityEventActivities { get { return "ActivityPlanActivities - ActivityEventActivities"; } }

		public ActivityPlanEnergyRow[] GetActivityPlanEnergyRows() {
			// The children here are ActivityPlanEnergyRow instances, and that class's
			// GetActivityPlanActivitiesRow uses this same string.
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityPlanActivities - ActivityPlanEnergy");
			int len = childRows.Length;
			ActivityPlanEnergyRow [] rows = new ActivityPlanEnergyRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivityPlanEnergyRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityPlanActivities___ActivityPlanEnergy { get { return "ActivityPlanActivities - ActivityPlanEnergy"; } }

		public ActivPlan_ActivityInfoRow[] GetActivPlan_ActivityInfoRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityPlanActivities - ActivPlan_ActivityInfo");
			int len = childRows.Length;
			ActivPlan_ActivityInfoRow [] rows = new ActivPlan_ActivityInfoRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivPlan_ActivityInfoRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityPlanActivities___ActivPlan_ActivityInfo { get { return "ActivityPlanActivities - ActivPlan_ActivityInfo"; } }

		public ActivPlan_EnergyRow[] GetActivPlan_EnergyRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityPlanActivities - ActivPlan_Energy");
			int len = childRows.Length;
			ActivPlan_EnergyRow [] rows = new ActivPlan_EnergyRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivPlan_EnergyRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityPlanActivities___ActivPlan_Energy { get { return "ActivityPlanActivities - ActivPlan_Energy"; } }

		public ActivityPlanTimingRow GetActivityPlanTimingRow() {
			// Returns null when no ActivityPlanTiming parent exists; ActivityEventsRow reaches the
			// same parent rowset through its own relation name.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivityPlanTiming - ActivityPlanActivities");
			return (c1DataRow == null) ? null : new ActivityPlanTimingRow(c1DataRow);
		}
	}
}
