/*
 * Gives typed access to one C1DataRow of the ConditionPlanTiming rowset, which sits between
 * parents and children in the relations shown. Obj checks and wraps a row, and five positional
 * column properties with null helpers read and write it. Going up, GetConditionPlanDaysRow and
 * GetConditionTimingRow each return one parent or null. Going down, three methods return arrays of
 * ConditionEventTiming, ConditionPlanTests and CondPlan_PlanTiming_Info wrappers. Every relation
 * call builds fresh wrappers from the rows C1 returns.
 */
namespace garrelor.DataObjects {
	using System.Xml.Serialization;
	using C1.Data;
	
	/// <summary>
	/// Represents a strongly typed in-memory cache of data.
	/// </summary>
	public class ConditionPlanTimingRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// ConditionPlanTestsRow.GetConditionPlanTimingRow and
		/// ConditionTimingRow.GetConditionPlanTimingRows call this directly on rows their relations
		/// returned, so those wrappers never pass through Obj's rowset check.
		/// </summary>
		internal ConditionPlanTimingRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}

        /// <summary>
        /// A null row gives null. A row that CheckFullRowsetName does not accept as
        /// ConditionPlanTiming also gives null, so a row from another rowset is never wrapped.
        /// </summary>
        public static ConditionPlanTimingRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName("", "ConditionPlanTiming") == false)) {
                return null;
            }
            return (new ConditionPlanTimingRow(row));
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Represents table name (designer generated from active query).
        /// </summary>
        public static string TableName {
            get {
                return "ConditionPlanTiming";
            }
        }
        
        /// <summary>
        /// Ordinals are 0 ConditionPlanTimingKey, 1 ConditionPlanDayKey, 2 ConditionTimingKey, 3
        /// ActiveFlag and 4 Notes. The setter passes the value straight to SetFieldValue, and the
        /// wrapper adds no range or key check.
        /// </summary>
        public int ConditionPlanTimingKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(0);
            }
            set {
				this._c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsConditionPlanTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
        }
        public void SetConditionPlanTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameConditionPlanTimingKey {
            get {
                return "ConditionPlanTimingKey";
            }
        }

        public int ConditionPlanDayKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(1);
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

        public int ConditionTimingKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(2);
            }
            set {
				this._c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsConditionTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
        }
        public void SetConditionTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameConditionTimingKey {
            get {
                return "ConditionTimingKey";
            }
        }

        public bool ActiveFlag {
            get {
                return (bool)this._c1DataRow.GetFieldValueNotNull(3);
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

        /// <summary>
        /// The (string) cast throws InvalidCastException if the stored value is not a string.
        /// IsNotesNull reports a null column through IsFieldValueNull at the same position 4.
        /// </summary>
        public string Notes {
            get {
                return (string)this._c1DataRow.GetFieldValueNotNull(4);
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

		/// <summary>
        /// Represents relation to ConditionPlanDays.
		/// </summary>
		public ConditionPlanDaysRow GetConditionPlanDaysRow() {
            // Returns null when GetParentRow finds no ConditionPlanDays parent, so the result
            // needs a null check before use.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("ConditionPlanDays - ConditionPlanTiming");
            if ((parentRow == null)) {
                return null;
			}
			return (new ConditionPlanDaysRow(parentRow));
		}	

		/// <summary>
        /// Represents relation to ConditionEventTiming.
		/// </summary>
		public ConditionEventTimingRow[] GetConditionEventTimingRows() {
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionPlanTiming - ConditionEventTiming");
            int count = childRows.Length;
			// The array is sized from childRows.Length before the loop fills it, so every slot is
			// set and the result matches childRows one to one, in order. With no children it has
			// length zero.
			ConditionEventTimingRow[] array = new ConditionEventTimingRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new ConditionEventTimingRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionPlanTiming___ConditionEventTiming {
            get {
                return "ConditionPlanTiming - ConditionEventTiming";
            }
        }

		/// <summary>
        /// Represents relation to ConditionPlanTests.
		/// </summary>
		public ConditionPlanTestsRow[] GetConditionPlanTestsRows() {
            // This is the same relation that ConditionPlanTestsRow.GetConditionPlanTimingRow walks
            // upward, so both literals must keep the same text.
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionPlanTiming - ConditionPlanTests");
            int count = childRows.Length;
			ConditionPlanTestsRow[] array = new ConditionPlanTestsRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new ConditionPlanTestsRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionPlanTiming___ConditionPlanTests {
            get {
                return "ConditionPlanTiming - ConditionPlanTests";
            }
        }

		/// <summary>
        /// Represents relation to CondPlan_PlanTiming_Info.
		/// </summary>
		public CondPlan_PlanTiming_InfoRow[] GetCondPlan_PlanTiming_InfoRows() {
            // Follows the same pattern. RelationNameConditionPlanTiming___CondPlan_PlanTiming_Info
            // holds a separate copy of this literal that must stay identical.
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionPlanTiming - CondPlan_PlanTiming_Info");
            int count = childRows.Length;
			CondPlan_PlanTiming_InfoRow[] array = new CondPlan_PlanTiming_InfoRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new CondPlan_PlanTiming_InfoRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionPlanTiming___CondPlan_PlanTiming_Info {
            get {
                return "ConditionPlanTiming - CondPlan_PlanTiming_Info";
            }
        }

		/// <summary>
        /// Represents relation to ConditionTiming.
		/// </summary>
		public ConditionTimingRow GetConditionTimingRow() {
            // Walks up the relation that ConditionTimingRow.GetConditionPlanTimingRows walks down.
            // A missing parent returns null.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("ConditionTiming - ConditionPlanTiming");
            if ((parentRow == null)) {
                return null;
			}
			return (new ConditionTimingRow(parentRow));
		}	
	}
}
