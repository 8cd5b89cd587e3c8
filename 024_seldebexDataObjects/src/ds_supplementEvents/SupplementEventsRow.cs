/*
 * Typed wrapper over one SupplementEvents row in ds_supplementEvents, the hub of the event data.
 * It maps seven columns by position (event key, test group subject key, intake date, intake time,
 * status key, notes, plan day key), each with a typed accessor, null test, null setter and static
 * column name. Four methods descend to timing, SupEvent_Timing, event-info and event-cost
 * children, and one climbs to the SupEvent_Athlete_InfoRow parent. This lets code move from an
 * athlete to its events and on down to single intakes without handling raw C1DataRow relations.
 */
using System;
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents {
	public class SupplementEventsRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SupplementEventsRow(C1.Data.C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or for one that fails the
		/// ds_supplementEvents/SupplementEvents check.
		/// </summary>
		public static SupplementEventsRow Obj(C1.Data.C1DataRow c1DataRow) {
			if ((c1DataRow == null)) {
				return null;
			}
			if ((c1DataRow.CheckFullRowsetName("ds_supplementEvents", "SupplementEvents") == false)) {
				return null;
			}
			return new SupplementEventsRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "SupplementEvents";
			}
		}
		
		/// <summary>
		/// Column 0 is the event key, unboxed straight to int; IsSupplementEventKeyNull covers the
		/// null state that int cannot hold.
		/// </summary>
		public int SupplementEventKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(0)));
			}
			set {
				this.Row.SetFieldValue(0, value);
			}
		}
		
		public bool IsSupplementEventKeyNull() {
			return this.Row.IsFieldValueNull(0);
		}
		
		public void SetSupplementEventKeyNull() {
			this.Row.SetFieldValueNull(0);
		}
		
		public static string FieldNameSupplementEventKey {
			get {
				return "SupplementEventKey";
			}
		}
		
		public int TestGroupSubjectKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(1)));
			}
			set {
				this.Row.SetFieldValue(1, value);
			}
		}
		
		public bool IsTestGroupSubjectKeyNull() {
			return this.Row.IsFieldValueNull(1);
		}
		
		public void SetTestGroupSubjectKeyNull() {
			this.Row.SetFieldValueNull(1);
		}
		
		public static string FieldNameTestGroupSubjectKey {
			get {
				return "TestGroupSubjectKey";
			}
		}
		
		/// <summary>
		/// Date and time are kept in separate DateTime columns, 2 and 3. Each getter unboxes only
		/// its own value, so combining them into one moment is left to the caller.
		/// </summary>
		public System.DateTime SupplementIntakeDate {
			get {
				return ((System.DateTime)(this.Row.GetFieldValueNotNull(2)));
			}
			set {
				this.Row.SetFieldValue(2, value);
			}
		}
		
		public bool IsSupplementIntakeDateNull() {
			return this.Row.IsFieldValueNull(2);
		}
		
		public void SetSupplementIntakeDateNull() {
			this.Row.SetFieldValueNull(2);
		}
		
		public static string FieldNameSupplementIntakeDate {
			get {
				return "SupplementIntakeDate";
			}
		}
		
		public System.DateTime SupplementIntakeTime {
			get {
				return ((System.DateTime)(this.Row.GetFieldValueNotNull(3)));
			}
			set {
				this.Row.SetFieldValue(3, value);
			}
		}
		
		public bool IsSupplementIntakeTimeNull() {
			return this.Row.IsFieldValueNull(3);
		}
		
		public void SetSupplementIntakeTimeNull() {
			this.Row.SetFieldValueNull(3);
		}
		
		public static string FieldNameSupplementIntakeTime {
			get {
				return "SupplementIntakeTime";
			}
		}
		
		/// <summary>
		/// Column 4 is a plain int status key; this class has no navigation method that turns it
		/// into a SupEvent_StatusRow.
		/// </summary>
		public int EventStatusKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(4)));
			}
			set {
				this.Row.SetFieldValue(4, value);
			}
		}
		
		public bool IsEventStatusKeyNull() {
			return this.Row.IsFieldValueNull(4);
		}
		
		public void SetEventStatusKeyNull() {
			this.Row.SetFieldValueNull(4);
		}
		
		public static string FieldNameEventStatusKey {
			get {
				return "EventStatusKey";
			}
		}
		
		public string Notes {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(5)));
			}
			set {
				this.Row.SetFieldValue(5, value);
			}
		}
		
		public bool IsNotesNull() {
			return this.Row.IsFieldValueNull(5);
		}
		
		public void SetNotesNull() {
			this.Row.SetFieldValueNull(5);
		}
		
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		
		/// <summary>
		/// Column 6. These ordinals fix the column order, so a change in the table's column
		/// positions would shift every index after it.
		/// </summary>
		public int SupplementPlanDayKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(6)));
			}
			set {
				this.Row.SetFieldValue(6, value);
			}
		}
		
		public bool IsSupplementPlanDayKeyNull() {
			return this.Row.IsFieldValueNull(6);
		}
		
		public void SetSupplementPlanDayKeyNull() {
			this.Row.SetFieldValueNull(6);
		}
		
		public static string FieldNameSupplementPlanDayKey {
			get {
				return "SupplementPlanDayKey";
			}
		}
		
		/// <summary>
		/// Wraps every child of "SupplementEvents - SupplementEventTiming" as a
		/// SupplementEventTimingRow, and the timing row's GetSupplementEventsRow walks the same
		/// relation back here. The result is an empty array when the event has no timings.
		/// </summary>
		public SupplementEventTimingRow[] GetSupplementEventTimingRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupplementEvents - SupplementEventTiming");
			int tempCount = tempRows.Length;
			// Because the array is sized from Length before the loop, it has no null slots once
			// the loop finishes.
			SupplementEventTimingRow[] rows = new SupplementEventTimingRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new SupplementEventTimingRow(tempRows[i]);
			}
			return rows;
		}
		/// <summary>
		/// Kept equal to the literal above and to the one in
		/// SupplementEventTimingRow.GetSupplementEventsRow.
		/// </summary>
		public static string RelationNameSupplementEvents___SupplementEventTiming {
			get {
				return "SupplementEvents - SupplementEventTiming";
			}
		}
		
		/// <summary>
		/// Children over "SupplementEvents - SupEvent_Timing", the counterpart of
		/// SupEvent_TimingRow.GetSupplementEventsRow.
		/// </summary>
		public SupEvent_TimingRow[] GetSupEvent_TimingRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupplementEvents - SupEvent_Timing");
			int tempCount = tempRows.Length;
			SupEvent_TimingRow[] rows = new SupEvent_TimingRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new SupEvent_TimingRow(tempRows[i]);
			}
			return rows;
		}
		public static string RelationNameSupplementEvents___SupEvent_Timing {
			get {
				return "SupplementEvents - SupEvent_Timing";
			}
		}
		
		/// <summary>
		/// Same copy-and-wrap loop, for the event-info children.
		/// </summary>
		public SupEvent_Event_InfoRow[] GetSupEvent_Event_InfoRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupplementEvents - SupEvent_Event_Info");
			int tempCount = tempRows.Length;
			SupEvent_Event_InfoRow[] rows = new SupEvent_Event_InfoRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new SupEvent_Event_InfoRow(tempRows[i]);
			}
			return rows;
		}
		public static string RelationNameSupplementEvents___SupEvent_Event_Info {
			get {
				return "SupplementEvents - SupEvent_Event_Info";
			}
		}
		
		/// <summary>
		/// Same loop for the event-cost children. Each call builds a fresh array, so replacing its
		/// elements does not change the underlying rows.
		/// </summary>
		public SupEvent_EventCostRow[] GetSupEvent_EventCostRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupplementEvents - SupEvent_EventCost");
			int tempCount = tempRows.Length;
			SupEvent_EventCostRow[] rows = new SupEvent_EventCostRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new SupEvent_EventCostRow(tempRows[i]);
			}
			return rows;
		}
		public static string RelationNameSupplementEvents___SupEvent_EventCost {
			get {
				return "SupplementEvents - SupEvent_EventCost";
			}
		}
		
		/// <summary>
		/// Climbs through "SupEvent_Athlete_Info - SupplementEvents", the relation
		/// SupEvent_Athlete_InfoRow.GetSupplementEventsRows descends. Returns null when no
		/// athlete-info parent is found; otherwise it returns a new wrapper built without Obj's
		/// table-name check.
		/// </summary>
		public SupEvent_Athlete_InfoRow GetSupEvent_Athlete_InfoRow() {
			C1.Data.C1DataRow tempRow = this.Row.GetParentRow("SupEvent_Athlete_Info - SupplementEvents");
			if ((tempRow == null)) {
				return null;
			}
			return new SupEvent_Athlete_InfoRow(tempRow);
		}
	}
}
