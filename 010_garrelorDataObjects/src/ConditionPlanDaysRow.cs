/*
 * Wraps one row of the ConditionPlanDays rowset, exposing its six columns through typed properties
 * over one shared C1DataRow. Going down, it lists ConditionEvents, ConditionPlanTiming and
 * CondPlan_PlandayInfo child rows, each as an array of wrappers. Going up, it reaches the owning
 * ConditionPlans row. By calling each class's relation methods in turn, a caller can walk from a
 * plan day to its events, from events to their timings, and from timings to scores and timing
 * info.
 */
namespace garrelor.DataObjects {
using System.Windows;

	    /// <summary>
	    /// Wrapper for the database row. Provides strongly-typed setter and
	    ///  getter methods, along with methods to get parent- and child- rows
	    ///  along defined relations.
	    /// </summary>
public class ConditionPlanDaysRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		internal ConditionPlanDaysRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}
		
		/// <summary>
		/// A null row or one from another rowset gives null; only a ConditionPlanDays row gets
		/// wrapped.
		/// </summary>
		public static ConditionPlanDaysRow Obj(C1.Data.C1DataRow row) {
			if ((row == null) || !row.CheckFullRowsetName("", "ConditionPlanDays")) {
				return null;
			}
			return new ConditionPlanDaysRow(row);
		}		
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "ConditionPlanDays";
			}
		}
		
		
		#region ConditionPlanDayKey

		/// <summary>
		/// Reads ordinal 0 with a direct cast; check IsConditionPlanDayKeyNull before reading when
		/// the value may be null.
		/// </summary>
		public int ConditionPlanDayKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
                this._c1DataRow.SetFieldValue(0, value);
            }
		}
		public bool IsConditionPlanDayKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionPlanDayKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionPlanDayKey {
			get {
				return "ConditionPlanDayKey";
			}
		}
		#endregion
		#region ConditionPlanKey

		public int ConditionPlanKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
                this._c1DataRow.SetFieldValue(1, value);
            }
		}
		public bool IsConditionPlanKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionPlanKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionPlanKey {
			get {
				return "ConditionPlanKey";
			}
		}
		#endregion
		#region DayNbr

		/// <summary>
		/// An int column at ordinal 2. The getter's unboxing cast needs a boxed int, so a column of
		/// another numeric type throws InvalidCastException.
		/// </summary>
		public int DayNbr {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
                this._c1DataRow.SetFieldValue(2, value);
            }
		}
		public bool IsDayNbrNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetDayNbrNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameDayNbr {
			get {
				return "DayNbr";
			}
		}
		#endregion
		#region ActiveFlag

		/// <summary>
		/// Unboxes ordinal 3 to bool, so a null stored value must be detected with IsActiveFlagNull
		/// instead.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
                this._c1DataRow.SetFieldValue(3, value);
            }
		}
		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(3);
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
				return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
                this._c1DataRow.SetFieldValue(4, value);
            }
		}
		public bool IsNotesNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetNotesNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		#endregion
		#region WeekPatternKey

		/// <summary>
		/// Ordinal 5 is the last wrapped column. These ordinals must follow the rowset's column
		/// order, and the FieldName constants give the matching names.
		/// </summary>
		public int WeekPatternKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
                this._c1DataRow.SetFieldValue(5, value);
            }
		}
		public bool IsWeekPatternKeyNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetWeekPatternKeyNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameWeekPatternKey {
			get {
				return "WeekPatternKey";
			}
		}
		#endregion
			/// <summary>
			/// The getter below passes its own copy of this literal, so a rename must change both.
			/// </summary>
			public static string RelationNameConditionPlanDays___ConditionEvents {
				get {
					return "ConditionPlanDays - ConditionEvents";
				}
			}
			/// <summary>
			/// Builds an array exactly as long as the child list, since totalRowCount-1+1 equals
			/// totalRowCount. For four events, counter runs from 0 to 3, and a day with no events
			/// yields an empty array. Each element is the same type that ConditionEventsRow.Obj
			/// returns, but built without its rowset check.
			/// </summary>
			public ConditionEventsRow[] GetConditionEventsRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionPlanDays - ConditionEvents");
				int totalRowCount = foundRows.Length;
				ConditionEventsRow[] resultRows = new ConditionEventsRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new ConditionEventsRow(foundRows[counter]);
				}
				return resultRows;
			}

			public static string RelationNameConditionPlanDays___ConditionPlanTiming {
				get {
					return "ConditionPlanDays - ConditionPlanTiming";
				}
			}
			/// <summary>
			/// Same pattern along the ConditionPlanTiming relation; the wrapped rows keep the order
			/// in which GetChildRows returns them.
			/// </summary>
			public ConditionPlanTimingRow[] GetConditionPlanTimingRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionPlanDays - ConditionPlanTiming");
				int totalRowCount = foundRows.Length;
				ConditionPlanTimingRow[] resultRows = new ConditionPlanTimingRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new ConditionPlanTimingRow(foundRows[counter]);
				}
				return resultRows;
			}

			public static string RelationNameConditionPlanDays___CondPlan_PlandayInfo {
				get {
					return "ConditionPlanDays - CondPlan_PlandayInfo";
				}
			}
			/// <summary>
			/// Wraps the CondPlan_PlandayInfo children. The returned array is always newly
			/// allocated, so callers can test its Length instead of testing for null.
			/// </summary>
			public CondPlan_PlandayInfoRow[] GetCondPlan_PlandayInfoRows() {
				C1.Data.C1DataRow[] foundRows = _c1DataRow.GetChildRows("ConditionPlanDays - CondPlan_PlandayInfo");
				int totalRowCount = foundRows.Length;
				CondPlan_PlandayInfoRow[] resultRows = new CondPlan_PlandayInfoRow[totalRowCount-1+1];
				for (int counter=0; (counter
							<= (totalRowCount-1)); counter = (counter + 1)) {
					resultRows[counter] = new CondPlan_PlandayInfoRow(foundRows[counter]);
				}
				return resultRows;
			}
			/// <summary>
			/// Looks up the parent along "ConditionPlans - ConditionPlanDays" and returns null when
			/// the day has no plan row.
			/// </summary>
			public ConditionPlansRow GetConditionPlansRow() {
				C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ConditionPlans - ConditionPlanDays");
				if ((parentRow == null))
                {
                    return null;
                }
				else
                {
                    return new ConditionPlansRow(parentRow);
                }
			}
	}
}
