/*
 * Wraps one C1DataRow of the Conditions rowset. Obj gives checked entry, and six positional
 * columns cover a key, a description, an active flag, an ordering number, a default flag and a
 * level. Each column has Is...Null and Set...Null helpers and a static name string. The single
 * relation method returns the FitTestCondition children as fresh wrappers.
 */
namespace garrelor.DataObjects {
	using System.Xml.Serialization;
	using C1.Data;
	
	/// <summary>
	/// Represents a strongly typed in-memory cache of data.
	/// </summary>
	public class ConditionsRow {
		
		/// <summary>
		/// Every member reads and writes through this reference, so the wrapper holds no copy of
		/// the data.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ConditionsRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
		}

        /// <summary>
        /// Returns null for a null row, or for a row where CheckFullRowsetName("", "Conditions") is
        /// false, so callers must test the result.
        /// </summary>
        public static ConditionsRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null)) {
                return null;
            }
            if ((row.CheckFullRowsetName("", "Conditions") == false)) {
                return null;
            }
            return (new ConditionsRow(row));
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
                return "Conditions";
            }
        }
        
        /// <summary>
        /// Ordinals are 0 ConditionKey, 1 ConditionDesc, 2 ConditionActiveFlag, 3 SeqNo, 4
        /// DefaultFlag and 5 ConditionLevel. The rowset's column order must match.
        /// </summary>
        public int ConditionKey {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(0);
            }
            set {
				this._c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsConditionKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
        }
        public void SetConditionKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameConditionKey {
            get {
                return "ConditionKey";
            }
        }

        public string ConditionDesc {
            get {
                return (string)this._c1DataRow.GetFieldValueNotNull(1);
            }
            set {
				this._c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsConditionDescNull() {
			return this._c1DataRow.IsFieldValueNull(1);
        }
        public void SetConditionDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameConditionDesc {
            get {
                return "ConditionDesc";
            }
        }

        /// <summary>
        /// This column is named ConditionActiveFlag here, while the other row classes use
        /// ActiveFlag. Code that builds field names should use FieldNameConditionActiveFlag.
        /// </summary>
        public bool ConditionActiveFlag {
            get {
                return (bool)this._c1DataRow.GetFieldValueNotNull(2);
            }
            set {
				this._c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsConditionActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(2);
        }
        public void SetConditionActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameConditionActiveFlag {
            get {
                return "ConditionActiveFlag";
            }
        }

        public int SeqNo {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(3);
            }
            set {
				this._c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsSeqNoNull() {
			return this._c1DataRow.IsFieldValueNull(3);
        }
        public void SetSeqNoNull() {
			this._c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameSeqNo {
            get {
                return "SeqNo";
            }
        }

        /// <summary>
        /// Nothing in this wrapper limits the flag to one row. Setting it here leaves other rows
        /// unchanged.
        /// </summary>
        public bool DefaultFlag {
            get {
                return (bool)this._c1DataRow.GetFieldValueNotNull(4);
            }
            set {
				this._c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsDefaultFlagNull() {
			return this._c1DataRow.IsFieldValueNull(4);
        }
        public void SetDefaultFlagNull() {
			this._c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameDefaultFlag {
            get {
                return "DefaultFlag";
            }
        }

        public int ConditionLevel {
            get {
                return (int)this._c1DataRow.GetFieldValueNotNull(5);
            }
            set {
				this._c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsConditionLevelNull() {
			return this._c1DataRow.IsFieldValueNull(5);
        }
        public void SetConditionLevelNull() {
			this._c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameConditionLevel {
            get {
                return "ConditionLevel";
            }
        }

		/// <summary>
        /// Represents relation to FitTestCondition.
		/// </summary>
		public FitTestConditionRow[] GetFitTestConditionRows() {
            // Wraps each child row in order as a new FitTestConditionRow. The literal must stay
            // identical to RelationNameConditions___FitTestCondition below.
            C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("Conditions - FitTestCondition");
            int count = childRows.Length;
			// Length is never negative, so the uint cast is lossless. With no children the result
			// is an empty array, not null.
			FitTestConditionRow[] array = new FitTestConditionRow[(uint)count];
            for (int i = 0; (i < count); i = (i + 1)) {
                array[i] = (new FitTestConditionRow(childRows[i]));
			}
			return array;
		}
        public static string RelationNameConditions___FitTestCondition {
            get {
                return "Conditions - FitTestCondition";
            }
        }
	}
}
