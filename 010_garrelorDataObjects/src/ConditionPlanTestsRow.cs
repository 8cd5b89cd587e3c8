/*
 * Wraps one C1DataRow from the ConditionPlanTests rowset in typed accessors. Obj checks a row and
 * builds the wrapper. Properties then read and write columns by fixed position, and each column
 * has Is...Null and Set...Null companions and a static name string. Relation methods follow named
 * C1 relations down to ConditionEventScore children and up to ConditionPlanTiming and FitTests
 * parents, wrapping each row they find. The wrapped row is the only state.
 */
namespace garrelor.DataObjects {
	using System.Xml.Serialization;
	using C1.Data;
	
	/// <summary>
	/// Represents a strongly typed in-memory cache of data.
	/// </summary>
	public class ConditionPlanTestsRow {
		
		/// <summary>
		/// Every member reads and writes through this reference, so edits go straight into the
		/// underlying C1DataRow and are seen by any other wrapper over the same row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ConditionPlanTestsRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}

        /// <summary>
        /// Returns null rather than throwing, both for a null row and for a row where
        /// CheckFullRowsetName("", "ConditionPlanTests") is false. The internal constructor skips
        /// these checks, so callers outside the assembly must use Obj and handle a null result.
        /// </summary>
        public static ConditionPlanTestsRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName("", "ConditionPlanTests") == false)) {
                return null;
            }
            return (new ConditionPlanTestsRow(row));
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
                return "ConditionPlanTests";
            }
        }
        
        /// <summary>
        /// Ordinals 0 to 6 map to ConditionPlanTestKey, ConditionPlanTimingKey, ActiveFlag, Notes,
        /// SeqNbr, FitTestKey and Rest, so the rowset's column order must match. The (int) unboxing
        /// cast needs a boxed int exactly. Where the column may hold null, check
        /// IsConditionPlanTestKeyNull first.
        /// </summary>
        public int ConditionPlanTestKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(0);
            }
            set {
				this._c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsConditionPlanTestKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
        }
        public void SetConditionPlanTestKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
        }
        /// <summary>
        /// Name strings are literals kept apart from the ordinals. Renaming or moving a column
        /// means updating both the index and this text.
        /// </summary>
        public static string FieldNameConditionPlanTestKey {
            get {
                return "ConditionPlanTestKey";
            }
        }

        public int ConditionPlanTimingKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(1);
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

        public bool ActiveFlag {
            get {
                return (bool)this._c1DataRow.GetFieldValueNotNull(2);
            }
            set {
				this._c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(2);
        }
        public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }

        public string Notes {
            get {
                return (string)this._c1DataRow.GetFieldValueNotNull(3);
            }
            set {
				this._c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsNotesNull() {
			return this._c1DataRow.IsFieldValueNull(3);
        }
        public void SetNotesNull() {
			this._c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }

        public int SeqNbr {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(4);
            }
            set {
				this._c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsSeqNbrNull() {
			return this._c1DataRow.IsFieldValueNull(4);
        }
        public void SetSeqNbrNull() {
			this._c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameSeqNbr {
            get {
                return "SeqNbr";
            }
        }

        public int FitTestKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(5);
            }
            set {
				this._c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsFitTestKeyNull() {
			return this._c1DataRow.IsFieldValueNull(5);
        }
        public void SetFitTestKeyNull() {
			this._c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameFitTestKey {
            get {
                return "FitTestKey";
            }
        }

        public int Rest {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(6);
            }
            set {
				this._c1DataRow.SetFieldValue(6, value);
            }
        }
        public bool IsRestNull() {
			return this._c1DataRow.IsFieldValueNull(6);
        }
        public void SetRestNull() {
			this._c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameRest {
            get {
                return "Rest";
            }
        }

		/// <summary>
        /// Represents relation to ConditionEventScore.
		/// </summary>
		public ConditionEventScoreRow[] GetConditionEventScoreRows() {
            // This literal duplicates RelationNameConditionPlanTests___ConditionEventScore below,
            // and the two must change together. Each call builds new wrappers and keeps the order
            // of childRows. For example, three child rows give an array of length 3 in which
            // array[i] wraps childRows[i].
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionPlanTests - ConditionEventScore");
            int count = childRows.Length;
			// Length is never negative, so the uint cast loses nothing. When childRows is empty
			// the result is an empty array, not null.
			ConditionEventScoreRow[] array = new ConditionEventScoreRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new ConditionEventScoreRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionPlanTests___ConditionEventScore {
            get {
                return "ConditionPlanTests - ConditionEventScore";
            }
        }

		/// <summary>
        /// Represents relation to ConditionPlanTiming.
		/// </summary>
		public ConditionPlanTimingRow GetConditionPlanTimingRow() {
            // Walks up the relation that ConditionPlanTimingRow.GetConditionPlanTestsRows walks
            // down, so both sides must keep the same text. When no parent is found this returns
            // null, which callers must check.
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("ConditionPlanTiming - ConditionPlanTests");
            if ((parentRow == null)) {
                return null;
			}
			return (new ConditionPlanTimingRow(parentRow));
		}	

		/// <summary>
        /// Represents relation to FitTests.
		/// </summary>
		public FitTestsRow GetFitTestsRow() {
            C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("FitTests - ConditionPlanTests");
            if ((parentRow == null)) {
                return null;
			}
			return (new FitTestsRow(parentRow));
		}	
	}
}
