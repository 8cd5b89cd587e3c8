/*
 * Wraps one C1DataRow of the ConditionTiming rowset. Obj gives checked entry, and six positional
 * columns hold a key, a description, an active flag and three time-of-day flags. The only relation
 * goes down to ConditionPlanTiming children, and each child can walk back up through
 * ConditionPlanTimingRow.GetConditionTimingRow using the same relation name.
 */
namespace garrelor.DataObjects {
	using System.Xml.Serialization;
	using C1.Data;
	
	/// <summary>
	/// Represents a strongly typed in-memory cache of data.
	/// </summary>
	public class ConditionTimingRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// ConditionPlanTimingRow.GetConditionTimingRow calls this directly on the parent row it
		/// found, without Obj's checks.
		/// </summary>
		internal ConditionTimingRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}

        /// <summary>
        /// Returns null both for a null row and for a row CheckFullRowsetName does not accept as
        /// ConditionTiming.
        /// </summary>
        public static ConditionTimingRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName("", "ConditionTiming") == false)) {
                return null;
            }
            return (new ConditionTimingRow(row));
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
                return "ConditionTiming";
            }
        }
        
        /// <summary>
        /// Ordinals are 0 ConditionTimingKey, 1 ConditionTimingDesc, 2 ActiveFlag, 3 MorningFlag, 4
        /// AfternoonFlag and 5 EveningFlag. The (int) unboxing cast needs a boxed int exactly, so
        /// check IsConditionTimingKeyNull where null is possible.
        /// </summary>
        public int ConditionTimingKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(0);
            }
            set {
				this._c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsConditionTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
        }
        public void SetConditionTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameConditionTimingKey {
            get {
                return "ConditionTimingKey";
            }
        }

        public string ConditionTimingDesc {
            get {
                return (string)this._c1DataRow.GetFieldValueNotNull(1);
            }
            set {
				this._c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsConditionTimingDescNull() {
			return this._c1DataRow.IsFieldValueNull(1);
        }
        public void SetConditionTimingDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameConditionTimingDesc {
            get {
                return "ConditionTimingDesc";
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

        /// <summary>
        /// The three time-of-day flags are separate bool columns at 3, 4 and 5. Nothing here keeps
        /// them exclusive, so a row may have any combination set. The (bool) cast needs a boxed
        /// bool.
        /// </summary>
        public bool MorningFlag {
            get {
                return (bool)this._c1DataRow.GetFieldValueNotNull(3);
            }
            set {
				this._c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsMorningFlagNull() {
			return this._c1DataRow.IsFieldValueNull(3);
        }
        public void SetMorningFlagNull() {
			this._c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameMorningFlag {
            get {
                return "MorningFlag";
            }
        }

        public bool AfternoonFlag {
            get {
                return (bool)this._c1DataRow.GetFieldValueNotNull(4);
            }
            set {
				this._c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsAfternoonFlagNull() {
			return this._c1DataRow.IsFieldValueNull(4);
        }
        public void SetAfternoonFlagNull() {
			this._c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameAfternoonFlag {
            get {
                return "AfternoonFlag";
            }
        }

        public bool EveningFlag {
            get {
                return (bool)this._c1DataRow.GetFieldValueNotNull(5);
            }
            set {
				this._c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsEveningFlagNull() {
			return this._c1DataRow.IsFieldValueNull(5);
        }
        public void SetEveningFlagNull() {
			this._c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameEveningFlag {
            get {
                return "EveningFlag";
            }
        }

		/// <summary>
        /// Represents relation to ConditionPlanTiming.
		/// </summary>
		public ConditionPlanTimingRow[] GetConditionPlanTimingRows() {
            // Returns one ConditionPlanTimingRow per child row, in the order C1 gives them, with
            // each wrapper built fresh. The literal must match
            // RelationNameConditionTiming___ConditionPlanTiming below and the text that
            // ConditionPlanTimingRow uses to walk upward.
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("ConditionTiming - ConditionPlanTiming");
            int count = childRows.Length;
			// Length is never negative, so the uint cast is lossless. No children means an empty
			// array.
			ConditionPlanTimingRow[] array = new ConditionPlanTimingRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new ConditionPlanTimingRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditionTiming___ConditionPlanTiming {
            get {
                return "ConditionTiming - ConditionPlanTiming";
            }
        }
	}
}
