/*
 * Typed wrapper over one SupplementEventTiming row in ds_supplementEvents, mapping four columns by
 * position (timing key, plan timing key, event key, notes) to typed properties with null tests,
 * null setters and static column names. It sits in the middle of the event hierarchy. One method
 * climbs to the owning SupplementEventsRow, and three others descend to intake, timing-info and
 * supplement child rows, each found through a relation named by string and wrapped in its own
 * typed class.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents {
	public class SupplementEventTimingRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SupplementEventTimingRow(C1.Data.C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or for one outside
		/// ds_supplementEvents/SupplementEventTiming.
		/// </summary>
		public static SupplementEventTimingRow Obj(C1.Data.C1DataRow c1DataRow) {
			if ((c1DataRow == null)) {
				return null;
			}
			if ((c1DataRow.CheckFullRowsetName("ds_supplementEvents", "SupplementEventTiming") == false)) {
				return null;
			}
			return new SupplementEventTimingRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "SupplementEventTiming";
			}
		}
		
		public int SupplementEventTimingKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(0)));
			}
			set {
				this.Row.SetFieldValue(0, value);
			}
		}
		
		public bool IsSupplementEventTimingKeyNull() {
			return this.Row.IsFieldValueNull(0);
		}
		
		public void SetSupplementEventTimingKeyNull() {
			this.Row.SetFieldValueNull(0);
		}
		
		public static string FieldNameSupplementEventTimingKey {
			get {
				return "SupplementEventTimingKey";
			}
		}
		
		public int SupplementPlanTimingKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(1)));
			}
			set {
				this.Row.SetFieldValue(1, value);
			}
		}
		
		public bool IsSupplementPlanTimingKeyNull() {
			return this.Row.IsFieldValueNull(1);
		}
		
		public void SetSupplementPlanTimingKeyNull() {
			this.Row.SetFieldValueNull(1);
		}
		
		public static string FieldNameSupplementPlanTimingKey {
			get {
				return "SupplementPlanTimingKey";
			}
		}
		
		public int SupplementEventKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(2)));
			}
			set {
				this.Row.SetFieldValue(2, value);
			}
		}
		
		public bool IsSupplementEventKeyNull() {
			return this.Row.IsFieldValueNull(2);
		}
		
		public void SetSupplementEventKeyNull() {
			this.Row.SetFieldValueNull(2);
		}
		
		public static string FieldNameSupplementEventKey {
			get {
				return "SupplementEventKey";
			}
		}
		
		public string Notes {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(3)));
			}
			set {
				this.Row.SetFieldValue(3, value);
			}
		}
		
		public bool IsNotesNull() {
			return this.Row.IsFieldValueNull(3);
		}
		
		public void SetNotesNull() {
			this.Row.SetFieldValueNull(3);
		}
		
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		
		/// <summary>
		/// Follows "SupplementEvents - SupplementEventTiming" upward, the relation that
		/// SupplementEventsRow.GetSupplementEventTimingRows walks downward; returns null when the
		/// row has no parent.
		/// </summary>
		public SupplementEventsRow GetSupplementEventsRow() {
			C1.Data.C1DataRow tempRow = this.Row.GetParentRow("SupplementEvents - SupplementEventTiming");
			if ((tempRow == null)) {
				return null;
			}
			return new SupplementEventsRow(tempRow);
		}
		
		/// <summary>
		/// Children are wrapped one by one in the order GetChildRows returns them. For example,
		/// three intake rows yield a three-element array, and no intake rows yield an empty array.
		/// </summary>
		public SupplementEventIntakeRow[] GetSupplementEventIntakeRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupplementEventTiming - SupplementEventIntake");
			int tempCount = tempRows.Length;
			// The checked conversion cannot overflow, since Length is non-negative; it only sets
			// the array length to the child count.
			SupplementEventIntakeRow[] rows = new SupplementEventIntakeRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new SupplementEventIntakeRow(tempRows[i]);
			}
			return rows;
		}
		/// <summary>
		/// Must match the literal in GetChildRows above and the one
		/// SupplementEventIntakeRow.GetSupplementEventTimingRow uses for the reverse lookup.
		/// </summary>
		public static string RelationNameSupplementEventTiming___SupplementEventIntake {
			get {
				return "SupplementEventTiming - SupplementEventIntake";
			}
		}
		
		/// <summary>
		/// Same copy-and-wrap loop, over the "SupplementEventTiming - SupEvent_Timing_Info"
		/// relation.
		/// </summary>
		public SupEvent_Timing_InfoRow[] GetSupEvent_Timing_InfoRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupplementEventTiming - SupEvent_Timing_Info");
			int tempCount = tempRows.Length;
			SupEvent_Timing_InfoRow[] rows = new SupEvent_Timing_InfoRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new SupEvent_Timing_InfoRow(tempRows[i]);
			}
			return rows;
		}
		public static string RelationNameSupplementEventTiming___SupEvent_Timing_Info {
			get {
				return "SupplementEventTiming - SupEvent_Timing_Info";
			}
		}
		
		/// <summary>
		/// Same loop for the supEvent_supplement relation; the constant below must stay equal to
		/// its literal.
		/// </summary>
		public supEvent_supplementRow[] GetsupEvent_supplementRows() {
			C1.Data.C1DataRow[] tempRows = this.Row.GetChildRows("SupplementEventTiming - supEvent_supplement");
			int tempCount = tempRows.Length;
			supEvent_supplementRow[] rows = new supEvent_supplementRow[checked(((uint)(tempCount)))];
			for (int i = 0; (i < tempCount); i = (i + 1)) {
				rows[i] = new supEvent_supplementRow(tempRows[i]);
			}
			return rows;
		}
		public static string RelationNameSupplementEventTiming___supEvent_supplement {
			get {
				return "SupplementEventTiming - supEvent_supplement";
			}
		}
	}
}
