/*
 * Wraps a C1DataRow of the ActivityPlanEnergy rowset with five typed columns at field positions 0
 * through 4. It sits between ActivityPlanActivitiesRow, its parent, and ActivityEventDurationRow,
 * its child, and has a second parent in ActivityEnergy. Each relation string here matches the one
 * passed by the class at the other end of that link, and setters write straight to the wrapped
 * row.
 */
using C1.Data;

namespace lanlanex.DataObjects {
	public class ActivityPlanEnergyRow {
		private C1DataRow _c1DataRow;

		internal ActivityPlanEnergyRow(C1DataRow c1DataRow_) {
			_c1DataRow = c1DataRow_;
		}

		/// <summary>
		/// Returns null for a null row or one not in the "ActivityPlanEnergy" rowset; callers must
		/// check for null.
		/// </summary>
		public static ActivityPlanEnergyRow Obj(C1.Data.C1DataRow c1DataRow_) {
			if (c1DataRow_ == null || !c1DataRow_.CheckFullRowsetName("", "ActivityPlanEnergy"))
				return null;
			return new ActivityPlanEnergyRow(c1DataRow_);
		}

		public C1DataRow Row { get { return _c1DataRow; } }
		public static string TableName { get { return "ActivityPlanEnergy"; } }

		public int ActivityPlanEnergyKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		public bool IsActivityPlanEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityPlanEnergyKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameActivityPlanEnergyKey { get { return "ActivityPlanEnergyKey"; } }

		public int ActivityPlanActivityKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsActivityPlanActivityKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityPlanActivityKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameActivityPlanActivityKey { get { return "ActivityPlanActivityKey"; } }

		public int ActivityEnergyKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsActivityEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActivityEnergyKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameActivityEnergyKey { get { return "ActivityEnergyKey"; } }

		public string Notes { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameNotes { get { return "Notes"; } }

		public bool DefaultFlag { 
			// DefaultFlag is read by a cast to non-nullable bool, so use IsDefaultFlagNull first
			// when the column may be empty.
			get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsDefaultFlagNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetDefaultFlagNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameDefaultFlag { get { return "DefaultFlag"; } }


		public ActivityEnergyRow GetActivityEnergyRow() {
			// Returns null when no ActivityEnergy parent is linked through this relation name.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivityEnergy - ActivityPlanEnergy");
			return (c1DataRow == null) ? null : new ActivityEnergyRow(c1DataRow);
		}

		public ActivityPlanActivitiesRow GetActivityPlanActivitiesRow() {
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivityPlanActivities - ActivityPlanEnergy");
			return (c1DataRow == null) ? null : new ActivityPlanActivitiesRow(c1DataRow);
		}

		public ActivityEventDurationRow[] GetActivityEventDurationRows() {
			// ActivityEventDurationRow.GetActivityPlanEnergyRow passes this same string to
			// GetParentRow; each call builds a fresh array of wrappers, which is empty when there
			// are no children.
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityPlanEnergy - ActivityEventDuration");
			int len = childRows.Length;
			ActivityEventDurationRow [] rows = new ActivityEventDurationRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivityEventDurationRow(childRows[i]);
			}
			return rows;
		}
		/// <summary>
		/// Mirrors the literal above so callers can name the relation without retyping it; both
		/// must change together.
		/// </summary>
		public static string RelationNameActivityPlanEnergy___ActivityEventDuration { get { return "ActivityPlanEnergy - ActivityEventDuration"; } }
	}
}
