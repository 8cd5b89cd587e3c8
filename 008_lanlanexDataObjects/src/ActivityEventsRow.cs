/*
 * Wraps a C1DataRow of the ActivityEvents rowset and links it to the rows around it. Six typed
 * columns map to field positions 0 through 5; EventDate and EventTime are separate DateTime fields
 * at positions 1 and 3. Six child getters each wrap the rows of one relation into a new array on
 * every call, and two parent getters return a wrapper or null. Its children include
 * ActivityEventActivitiesRow, whose own children include ActivityEventDurationRow, so an event's
 * durations are reached in two hops.
 */
using System;
using C1.Data;

namespace lanlanex.DataObjects {

	public class ActivityEventsRow {
		private C1DataRow _c1DataRow;

		internal ActivityEventsRow(C1DataRow c1DataRow_) {
			_c1DataRow = c1DataRow_;
		}

		/// <summary>
		/// A null row, or one failing CheckFullRowsetName against "ActivityEvents", yields null
		/// instead of a wrapper.
		/// </summary>
		public static ActivityEventsRow Obj(C1.Data.C1DataRow c1DataRow_) {
			if (c1DataRow_ == null || !c1DataRow_.CheckFullRowsetName("", "ActivityEvents"))
				return null;
			return new ActivityEventsRow(c1DataRow_);
		}

		/// <summary>
		/// Gives callers the underlying row, for example to hand it to another class's Obj or to
		/// library calls that take the raw row.
		/// </summary>
		public C1DataRow Row { get { return _c1DataRow; } }
		public static string TableName { get { return "ActivityEvents"; } }

		public int ActivityEventKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		public bool IsActivityEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameActivityEventKey { get { return "ActivityEventKey"; } }

		public DateTime EventDate { 
			// EventDate and EventTime are independent columns, so setting one leaves the other
			// unchanged.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsEventDateNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetEventDateNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameEventDate { get { return "EventDate"; } }

		public int TestGroupSubjectKey { 
			// The cast unboxes position 2 as int, which succeeds only if the stored value is boxed
			// as exactly an int; a long or short stored there would throw.
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsTestGroupSubjectKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }

		public DateTime EventTime { 
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsEventTimeNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetEventTimeNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameEventTime { get { return "EventTime"; } }

		public int ActivityPlanTimingKey { 
			// This key is stored as an ordinary column; GetActivityPlanTimingRow below finds the
			// parent through the named relation rather than by reading this property.
			get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsActivityPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetActivityPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameActivityPlanTimingKey { get { return "ActivityPlanTimingKey"; } }

		public int EventStatusKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsEventStatusKeyNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetEventStatusKeyNull() { _c1DataRow.SetFieldValueNull(5); }
		public static string FieldNameEventStatusKey { get { return "EventStatusKey"; } }


		public ActivEvent_Athlete_InfoRow GetActivEvent_Athlete_InfoRow() {
			// Here ActivityEvents is the child side, so the relation name lists
			// ActivEvent_Athlete_Info first; the getter returns null when no such parent is
			// linked.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivEvent_Athlete_Info - ActivityEvents");
			return (c1DataRow == null) ? null : new ActivEvent_Athlete_InfoRow(c1DataRow);
		}

		public ActivEvent_ActivityRow[] GetActivEvent_ActivityRows() {
			// Each call re-reads the child rows and allocates new wrappers, so keep the array
			// rather than calling this repeatedly in a loop; zero children give an empty array.
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEvents - ActivEvent_Activity");
			int len = childRows.Length;
			ActivEvent_ActivityRow [] rows = new ActivEvent_ActivityRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_ActivityRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEvents___ActivEvent_Activity { get { return "ActivityEvents - ActivEvent_Activity"; } }

		public ActivEvent_F_EventCalRow[] GetActivEvent_F_EventCalRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEvents - ActivEvent_F_EventCal");
			int len = childRows.Length;
			ActivEvent_F_EventCalRow [] rows = new ActivEvent_F_EventCalRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_F_EventCalRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEvents___ActivEvent_F_EventCal { get { return "ActivityEvents - ActivEvent_F_EventCal"; } }

		public ActivEvent_M_EventCalRow[] GetActivEvent_M_EventCalRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEvents - ActivEvent_M_EventCal");
			int len = childRows.Length;
			ActivEvent_M_EventCalRow [] rows = new ActivEvent_M_EventCalRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_M_EventCalRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEvents___ActivEvent_M_EventCal { get { return "ActivityEvents - ActivEvent_M_EventCal"; } }

		public ActivEvent_Plan_InfoRow[] GetActivEvent_Plan_InfoRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEvents - ActivEvent_Plan_Info");
			int len = childRows.Length;
			ActivEvent_Plan_InfoRow [] rows = new ActivEvent_Plan_InfoRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_Plan_InfoRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEvents___ActivEvent_Plan_Info { get { return "ActivityEvents - ActivEvent_Plan_Info"; } }

		public ActivEvent_Sum_TimeRow[] GetActivEvent_Sum_TimeRows() {
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEvents - ActivEvent_Sum_Time");
			int len = childRows.Length;
			ActivEvent_Sum_TimeRow [] rows = new ActivEvent_Sum_TimeRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivEvent_Sum_TimeRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEvents___ActivEvent_Sum_Time { get { return "ActivityEvents - ActivEvent_Sum_Time"; } }

		public ActivityEventActivitiesRow[] GetActivityEventActivitiesRows() {
			// Same string that ActivityEventActivitiesRow.GetActivityEventsRow passes to
			// GetParentRow, so both must change together.
			C1DataRow [] childRows = _c1DataRow.GetChildRows("ActivityEvents - ActivityEventActivities");
			int len = childRows.Length;
			ActivityEventActivitiesRow [] rows = new ActivityEventActivitiesRow[len];
			for(int i = 0; i < len; i++) {
				rows[i] = new ActivityEventActivitiesRow(childRows[i]);
			}
			return rows;
		}
		public static string RelationNameActivityEvents___ActivityEventActivities { get { return "ActivityEvents - ActivityEventActivities"; } }

		public ActivityPlanTimingRow GetActivityPlanTimingRow() {
			// Returns null when no ActivityPlanTiming parent is linked; ActivityPlanActivitiesRow
			// also has a parent in ActivityPlanTiming, reached through a different relation name.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivityPlanTiming - ActivityEvents");
			return (c1DataRow == null) ? null : new ActivityPlanTimingRow(c1DataRow);
		}
	}
}
