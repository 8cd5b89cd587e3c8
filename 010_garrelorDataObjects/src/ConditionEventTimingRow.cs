/*
 * Wraps one row of the ConditionEventTiming rowset, which sits in the middle of the relation chain
 * between events and their scores and timing info. Typed properties address its six columns by
 * ordinal on one shared C1DataRow. Going up, GetConditionEventsRow and GetConditionPlanTimingRow
 * return the owning rows, or null if there are none. Going down, three methods fetch child rows
 * along named relations and wrap each in its own row class, returning an empty array when there
 * are no children. Each child-list method has a matching static relation-name constant, but the
 * method passes its own copy of the same literal.
 */
namespace garrelor.DataObjects {
using System;
using System.Windows;

	    /// <summary>
	    /// Wrapper for the database row. Provides strongly-typed setter and
	    ///  getter methods, along with methods to get parent- and child- rows
	    ///  along defined relations.
	    /// </summary>
public class ConditionEventTimingRow {
		
		/// <summary>
		/// The only state; all properties, null helpers and relation methods act on this row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal ConditionEventTimingRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}
		
		/// <summary>
		/// A checked factory: a null input or a row from another rowset gives null, so callers must
		/// handle a null result.
		/// </summary>
		public static ConditionEventTimingRow Obj(C1.Data.C1DataRow row) {
			if ((row == null) || !row.CheckFullRowsetName("", "ConditionEventTiming")) {
				return null;
			}
			return new ConditionEventTimingRow(row);
		}		
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "ConditionEventTiming";
			}
		}
		
		
		#region ConditionEventTimingKey

		/// <summary>
		/// Column ordinal 0. As with every property here, the getter casts without a null test, so
		/// use IsConditionEventTimingKeyNull to guard reads of an empty value.
		/// </summary>
		public int ConditionEventTimingKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
                this._c1DataRow.SetFieldValue(0, value);
            }
		}
		public bool IsConditionEventTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionEventTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionEventTimingKey {
			get {
				return "ConditionEventTimingKey";
			}
		}
		#endregion
		#region ConditionPlanTimingKey

		public int ConditionPlanTimingKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
                this._c1DataRow.SetFieldValue(1, value);
            }
		}
		public bool IsConditionPlanTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionPlanTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionPlanTimingKey {
			get {
				return "ConditionPlanTimingKey";
			}
		}
		#endregion
		#region ConditionEventKey

		public int ConditionEventKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
                this._c1DataRow.SetFieldValue(2, value);
            }
		}
		public bool IsConditionEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetConditionEventKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameConditionEventKey {
			get {
				return "ConditionEventKey";
			}
		}
		#endregion
		#region ConditionTime

		/// <summary>
		/// Unboxes to DateTime, so the stored value must be a DateTime. Because DateTime cannot
		/// hold null, test IsConditionTimeNull before reading.
		/// </summary>
		public System.DateTime ConditionTime {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
                this._c1DataRow.SetFieldValue(3, value);
            }
		}
		public bool IsConditionTimeNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetConditionTimeNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameConditionTime {
			get {
				return "ConditionTime";
			}
		}
		#endregion
		#region ActiveFlag

		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
                this._c1DataRow.SetFieldValue(4, value);
            }
		}
		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		#endregion
		#region Notes

		public string Notes {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
                this._c1DataRow.SetFieldValue(5, value);
            }
		}
		public bool IsNotesNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetNotesNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		#endregion
			public ConditionEventsRow GetConditionEventsRow() {
				C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ConditionEvents - ConditionEventTiming");
				if ((parentRow == null))
                {
                    return null;
                }
				else
                {
                    return new ConditionEventsRow(parentRow);
                }
			}

			/// <summary>
			/// Exposes the relation name to callers. The method below repeats the literal instead
			/// of reading this property, so renaming the relation means editing both places.
			/// </summary>
			public static string RelationNameConditionEventTiming___CondEvent_PlanTests {
				get {
					return "ConditionEventTiming - CondEvent_PlanTests";
				}
			}
			/// <summary>
			/// Fetches the children along the relation and wraps each one in order; the array
			/// length totalRowCount-1+1 equals totalRowCount. With three child rows the loop runs
			/// for counter 0, 1 and 2. With none, it allocates a zero-length array and the loop
			/// body never runs.
			/// </summary>
			public CondEvent_PlanTestsRow[] GetCondEvent_PlanTestsRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionEventTiming - CondEvent_PlanTests");
				int totalRowCount = foundRows.Length;
				CondEvent_PlanTestsRow[] resultRows = new CondEvent_PlanTestsRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new CondEvent_PlanTestsRow(foundRows[counter]);
				}
				return resultRows;
			}

			public static string RelationNameConditionEventTiming___CondEvent_Timing_info {
				get {
					return "ConditionEventTiming - CondEvent_Timing_info";
				}
			}
			/// <summary>
			/// Wraps each child with the internal CondEvent_Timing_infoRow constructor, which skips
			/// the rowset check that Obj performs. It relies on the relation returning only rows of
			/// that rowset.
			/// </summary>
			public CondEvent_Timing_infoRow[] GetCondEvent_Timing_infoRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionEventTiming - CondEvent_Timing_info");
				int totalRowCount = foundRows.Length;
				CondEvent_Timing_infoRow[] resultRows = new CondEvent_Timing_infoRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new CondEvent_Timing_infoRow(foundRows[counter]);
				}
				return resultRows;
			}

			public static string RelationNameConditionEventTiming___ConditionEventScore {
				get {
					return "ConditionEventTiming - ConditionEventScore";
				}
			}
			/// <summary>
			/// Same shape as the other child getters; it produces ConditionEventScoreRow wrappers
			/// in the order GetChildRows returns the rows.
			/// </summary>
			public ConditionEventScoreRow[] GetConditionEventScoreRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionEventTiming - ConditionEventScore");
				int totalRowCount = foundRows.Length;
				ConditionEventScoreRow[] resultRows = new ConditionEventScoreRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new ConditionEventScoreRow(foundRows[counter]);
				}
				return resultRows;
			}
			/// <summary>
			/// Returns the ConditionPlanTiming parent, or null when the row has none along this
			/// relation.
			/// </summary>
			public ConditionPlanTimingRow GetConditionPlanTimingRow() {
				C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ConditionPlanTiming - ConditionEventTiming");
				if ((parentRow == null))
                {
                    return null;
                }
				else
                {
                    return new ConditionPlanTimingRow(parentRow);
                }
			}
	}
}
