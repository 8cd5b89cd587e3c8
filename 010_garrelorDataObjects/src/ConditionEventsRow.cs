/*
 * Wraps one row of the ConditionEvents rowset, giving typed access to its seven columns and
 * navigation to related rows. All members share the one C1DataRow given at construction and
 * address its columns by ordinals 0 to 6. Two parent getters reach the CondEvent_Athlete_Info and
 * ConditionPlanDays rows and return null if the parent is absent. Three child getters return
 * arrays of CondEvent_EventInfo, CondEvent_PlanTiming and ConditionEventTiming wrappers.
 * ConditionPlanDaysRow creates instances of this class for its children, and
 * ConditionEventTimingRow creates one for its parent.
 */
namespace garrelor.DataObjects {
using System;
using System.Windows;

	    /// <summary>
	    /// Wrapper for the database row. Provides strongly-typed setter and
	    ///  getter methods, along with methods to get parent- and child- rows
	    ///  along defined relations.
	    /// </summary>
public class ConditionEventsRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		internal ConditionEventsRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}
		
		/// <summary>
		/// Returns a wrapper only for a non-null row whose rowset name matches ConditionEvents;
		/// otherwise it returns null, which callers must test for.
		/// </summary>
		public static ConditionEventsRow Obj(C1.Data.C1DataRow row) {
			if ((row == null) || !row.CheckFullRowsetName("", "ConditionEvents")) {
				return null;
			}
			return new ConditionEventsRow(row);
		}		
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "ConditionEvents";
			}
		}
		
		
		#region ConditionEventKey

		/// <summary>
		/// Reads ordinal 0 by direct cast with no null test of its own; IsConditionEventKeyNull
		/// reports whether the stored value is null.
		/// </summary>
		public int ConditionEventKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
                this._c1DataRow.SetFieldValue(0, value);
            }
		}
		public bool IsConditionEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionEventKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionEventKey {
			get {
				return "ConditionEventKey";
			}
		}
		#endregion
		#region ConditionPlanDayKey

		public int ConditionPlanDayKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
                this._c1DataRow.SetFieldValue(1, value);
            }
		}
		public bool IsConditionPlanDayKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionPlanDayKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionPlanDayKey {
			get {
				return "ConditionPlanDayKey";
			}
		}
		#endregion
		#region TestGroupSubjectKey

		public int TestGroupSubjectKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
                this._c1DataRow.SetFieldValue(2, value);
            }
		}
		public bool IsTestGroupSubjectKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetTestGroupSubjectKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameTestGroupSubjectKey {
			get {
				return "TestGroupSubjectKey";
			}
		}
		#endregion
		#region EventDate

		/// <summary>
		/// EventDate and EventTime are separate DateTime columns at ordinals 3 and 5. Each getter
		/// unboxes to DateTime, so test a possibly null value with its Is...Null method first.
		/// </summary>
		public System.DateTime EventDate {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
                this._c1DataRow.SetFieldValue(3, value);
            }
		}
		public bool IsEventDateNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetEventDateNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameEventDate {
			get {
				return "EventDate";
			}
		}
		#endregion
		#region EventstatusKey

		/// <summary>
		/// The property and column name both use a lowercase s, and FieldNameEventstatusKey returns
		/// the same spelling, so lookups by name must keep it.
		/// </summary>
		public int EventstatusKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
                this._c1DataRow.SetFieldValue(4, value);
            }
		}
		public bool IsEventstatusKeyNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetEventstatusKeyNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameEventstatusKey {
			get {
				return "EventstatusKey";
			}
		}
		#endregion
		#region EventTime

		public System.DateTime EventTime {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
                this._c1DataRow.SetFieldValue(5, value);
            }
		}
		public bool IsEventTimeNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetEventTimeNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameEventTime {
			get {
				return "EventTime";
			}
		}
		#endregion
		#region Notes

		/// <summary>
		/// Ordinal 6 is the last wrapped column; any reordering of the rowset's columns must be
		/// mirrored in all seven ordinals.
		/// </summary>
		public string Notes {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set {
                this._c1DataRow.SetFieldValue(6, value);
            }
		}
		public bool IsNotesNull() {
			return this._c1DataRow.IsFieldValueNull(6);
		}
		public void SetNotesNull() {
			this._c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		#endregion
			/// <summary>
			/// Uses the relation "CondEvent_Athlete_Info - ConditionEvents", in which this table is
			/// the child; returns null if no athlete info row is linked.
			/// </summary>
			public CondEvent_Athlete_InfoRow GetCondEvent_Athlete_InfoRow() {
				C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("CondEvent_Athlete_Info - ConditionEvents");
				if ((parentRow == null))
                {
                    return null;
                }
				else
                {
                    return new CondEvent_Athlete_InfoRow(parentRow);
                }
			}

			/// <summary>
			/// These relation-name constants are not read by the getters that follow, which pass
			/// the same literal again, so the two copies must stay equal.
			/// </summary>
			public static string RelationNameConditionEvents___CondEvent_EventInfo {
				get {
					return "ConditionEvents - CondEvent_EventInfo";
				}
			}
			/// <summary>
			/// Allocates totalRowCount-1+1 slots, which equals the child count, and fills each
			/// index from foundRows[counter]. Two children give an array of length 2, and none
			/// gives an empty array rather than null.
			/// </summary>
			public CondEvent_EventInfoRow[] GetCondEvent_EventInfoRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionEvents - CondEvent_EventInfo");
				int totalRowCount = foundRows.Length;
				CondEvent_EventInfoRow[] resultRows = new CondEvent_EventInfoRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new CondEvent_EventInfoRow(foundRows[counter]);
				}
				return resultRows;
			}

			public static string RelationNameConditionEvents___CondEvent_PlanTiming {
				get {
					return "ConditionEvents - CondEvent_PlanTiming";
				}
			}
			/// <summary>
			/// Same pattern for the CondEvent_PlanTiming relation; it constructs wrappers directly,
			/// without the rowset check that Obj makes.
			/// </summary>
			public CondEvent_PlanTimingRow[] GetCondEvent_PlanTimingRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionEvents - CondEvent_PlanTiming");
				int totalRowCount = foundRows.Length;
				CondEvent_PlanTimingRow[] resultRows = new CondEvent_PlanTimingRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new CondEvent_PlanTimingRow(foundRows[counter]);
				}
				return resultRows;
			}

			public static string RelationNameConditionEvents___ConditionEventTiming {
				get {
					return "ConditionEvents - ConditionEventTiming";
				}
			}
			/// <summary>
			/// The children here are ConditionEventTimingRow wrappers, whose GetConditionEventsRow
			/// points back to this row through the same relation name.
			/// </summary>
			public ConditionEventTimingRow[] GetConditionEventTimingRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionEvents - ConditionEventTiming");
				int totalRowCount = foundRows.Length;
				ConditionEventTimingRow[] resultRows = new ConditionEventTimingRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new ConditionEventTimingRow(foundRows[counter]);
				}
				return resultRows;
			}
			/// <summary>
			/// Returns the owning plan day, or null; ConditionPlanDaysRow.GetConditionEventsRows
			/// walks the same relation downward.
			/// </summary>
			public ConditionPlanDaysRow GetConditionPlanDaysRow() {
				C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ConditionPlanDays - ConditionEvents");
				if ((parentRow == null))
                {
                    return null;
                }
				else
                {
                    return new ConditionPlanDaysRow(parentRow);
                }
			}
	}
}
