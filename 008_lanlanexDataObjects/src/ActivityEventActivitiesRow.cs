/*
 * Wraps one C1DataRow of the ActivityEventActivities rowset in typed properties and lets callers
 * walk to its related rows. Each column property reads or writes a fixed field position (0 through
 * 4) on the wrapped row, so a write goes straight to that row and any other wrapper around the
 * same row sees it. Child getters build a fresh wrapper array from the relation's child rows on
 * each call, and parent getters return a wrapper or null. Relation names are literal strings that
 * must equal those used by the related classes; for instance, "ActivityEvents -
 * ActivityEventActivities" is the same text ActivityEventsRow passes to GetChildRows.
 */
using C1.Data;

namespace lanlanex.DataObjects {
	public class ActivityEventActivitiesRow {
		/// <summary>
		/// The only state, holding the row reference the caller supplied, so the wrapper and the
		/// caller work on the same row.
		/// </summary>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// Performs no null or rowset check, so it should only be called from code in this assembly
		/// that already knows the row belongs to ActivityEventActivities; outside callers go
		/// through Obj.
		/// </summary>
		internal ActivityEventActivitiesRow(C1DataRow c1DataRow_) {
			_c1DataRow = c1DataRow_;
		}

		/// <summary>
		/// Returns null for a null row or one that fails CheckFullRowsetName against
		/// "ActivityEventActivities" with an empty first argument, so callers must check the result
		/// for null.
		/// </summary>
		public static ActivityEventActivitiesRow Obj(C1.Data.C1DataRow c1DataRow_) {
			if (c1DataRow_ == null || !c1DataRow_.CheckFullRowsetName("", "ActivityEventActivities"))
				return null;
			return new ActivityEventActivitiesRow(c1DataRow_);
		}

		public C1DataRow Row { get { return _c1DataRow; } }
		public static string TableName { get { return "ActivityEventActivities"; } }

		public int ActivityEventActivityKey { 
			// The index is the column's position in the row, so it must stay in step with the
			// rowset's column order; if the columns were reordered without updating positions 0 to
			// 4 here, values would be swapped silently. The getter casts to a non-nullable int, so
			// check IsActivityEventActivityKeyNull first when the column may be null.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		/// <summary>
		/// The Is...Null and Set...Null pairs are how a null is read or written, since the int and
		/// bool properties cannot carry one.
		/// </summary>
		public bool IsActivityEventActivityKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityEventActivityKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		/// <summary>
		/// FieldName properties give the column name as text for code that addresses columns by
		/// name, while the accessors above use the position; both must describe the same column.
		/// </summary>
		public static string FieldNameActivityEventActivityKey { get { return "ActivityEventActivityKey"; } }

		public int ActivityEventKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameActivityEventKey { get { return "ActivityEventKey"; } }

		public int ActivityPlanActivityKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsActivityPlanActivityKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActivityPlanActivityKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameActivityPlanActivityKey { get { return "ActivityPlanActivityKey"; } }

		public string Notes { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameNotes { get { return "Notes"; } }

		public bool DoneFlag { 
			get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsDoneFlagNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetDoneFlagNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameDoneFlag { get { return "DoneFlag"; } }


		public ActivEvent_Activ_InfoRow[] GetActivEvent_Activ_InfoRows() {
			// When childRows has length zero the loop is skipped and an empty array comes back;
			// each call allocates new wrappers over whatever child rows exist at that moment.
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEventActivities - ActivEvent_Activ_Info");
			int len = childRows.Length;
			ActivEvent_Activ_InfoRow [] rows = new ActivEvent_Activ_InfoRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_Activ_InfoRow(childRows[i]);
			}
			return rows;
		}
		/// <summary>
		/// Exposes the same literal passed to GetChildRows above, so a rename must change both.
		/// </summary>
		public static string RelationNameActivityEventActivities___ActivEvent_Activ_Info { get { return "ActivityEventActivities - ActivEvent_Activ_Info"; } }

		public ActivEvent_F_ActivCalRow[] GetActivEvent_F_ActivCalRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEventActivities - ActivEvent_F_ActivCal");
			int len = childRows.Length;
			ActivEvent_F_ActivCalRow [] rows = new ActivEvent_F_ActivCalRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_F_ActivCalRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEventActivities___ActivEvent_F_ActivCal { get { return "ActivityEventActivities - ActivEvent_F_ActivCal"; } }

		public ActivEvent_M_ActivCalRow[] GetActivEvent_M_ActivCalRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEventActivities - ActivEvent_M_ActivCal");
			int len = childRows.Length;
			ActivEvent_M_ActivCalRow [] rows = new ActivEvent_M_ActivCalRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_M_ActivCalRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEventActivities___ActivEvent_M_ActivCal { get { return "ActivityEventActivities - ActivEvent_M_ActivCal"; } }

		public ActivEvent_VigorRow[] GetActivEvent_VigorRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEventActivities - ActivEvent_Vigor");
			int len = childRows.Length;
			ActivEvent_VigorRow [] rows = new ActivEvent_VigorRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_VigorRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEventActivities___ActivEvent_Vigor { get { return "ActivityEventActivities - ActivEvent_Vigor"; } }

		public ActivityEventDurationRow[] GetActivityEventDurationRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEventActivities - ActivityEventDuration");
			int len = childRows.Length;
			ActivityEventDurationRow [] rows = new ActivityEventDurationRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivityEventDurationRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEventActivities___ActivityEventDuration { get { return "ActivityEventActivities - ActivityEventDuration"; } }

		public ActivityEventsRow GetActivityEventsRow() {
			// This relation name is also the one ActivityEventsRow.GetActivityEventActivitiesRows
			// uses, so both ends of the link follow one relation; a missing parent gives null.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivityEvents - ActivityEventActivities");
			return (c1DataRow == null) ? null : new ActivityEventsRow(c1DataRow);
		}

		public ActivityPlanActivitiesRow GetActivityPlanActivitiesRow() {
			// Matches the string ActivityPlanActivitiesRow passes in
			// GetActivityEventActivitiesRows, so the two classes navigate the same link from
			// opposite ends.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivityPlanActivities - ActivityEventActivities");
			return (c1DataRow == null) ? null : new ActivityPlanActivitiesRow(c1DataRow);
		}
	}
}
