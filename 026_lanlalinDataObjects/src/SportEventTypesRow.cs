/*
 * Wraps one SportEventTypes row: its key, a description and three bool flags, each addressed by
 * ordinal. It also gives downward access to the SportEvents rows that belong to this type.
 * GetSportEventsRows and SportEventsRow.GetSportEventTypesRow use the same relation name, one
 * going down and the other up. Instances come from Obj or from
 * SportEventsRow.GetSportEventTypesRow.
 */
using C1.Data;
namespace lanlalin.DataObjects {
    public class SportEventTypesRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal SportEventTypesRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }
        public static SportEventTypesRow Obj(C1.Data.C1DataRow dataRow) {
            // Returns null for a null row or one whose rowset name check fails for
            // "SportEventTypes"; otherwise it returns a new wrapper.
            if ((dataRow != null) && dataRow.CheckFullRowsetName("", "SportEventTypes" )) {
                return new SportEventTypesRow(dataRow);
            }
            return null;
        }
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        public static string TableName {
             get {
                return "SportEventTypes";
            }
        }
        /// <summary>
        /// Ordinal 0 unboxed as int; a boxed value of any other numeric type throws
        /// InvalidCastException.
        /// </summary>
        public int SportEventTypeKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsSportEventTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetSportEventTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameSportEventTypeKey {
            get {
                return "SportEventTypeKey";
            }
        }
        /// <summary>
        /// A reference cast to string at ordinal 1; a value that is not a string throws.
        /// </summary>
        public string SportEventTypeDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsSportEventTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetSportEventTypeDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameSportEventTypeDesc {
            get {
                return "SportEventTypeDesc";
            }
        }
        /// <summary>
        /// ActiveFlag, TrainingFlag and CompetitionFlag sit at ordinals 2, 3 and 4 and are
        /// independent columns. Nothing here keeps them consistent with one another.
        /// </summary>
        public bool ActiveFlag {
            get {
                return (bool)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        public bool TrainingFlag {
            get {
                return (bool)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsTrainingFlagNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetTrainingFlagNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameTrainingFlag {
            get {
                return "TrainingFlag";
            }
        }
        public bool CompetitionFlag {
            get {
                return (bool)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsCompetitionFlagNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetCompetitionFlagNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameCompetitionFlag {
            get {
                return "CompetitionFlag";
            }
        }
        /// <summary>
        /// Get the SportEventsRows child relationships
        /// </summary>
        public SportEventsRow[] GetSportEventsRows() 
        {
            C1.Data.C1DataRow[] rows;
            int rowCount;
            SportEventsRow[] typedRows;
            int count;
            // Child rows are fetched by the relation name that the RelationName property below
            // also returns.
            rows = this._c1DataRow.GetChildRows("SportEventTypes - SportEvents");
            rowCount = rows.Length;
            // The array is sized from the child count, so no children yields a zero-length array
            // rather than null.
            typedRows = new SportEventsRow[rowCount];
            for (count = 0; (count < rowCount); count = (count + 1)) {
                // Each child is wrapped through the SportEventsRow constructor directly, skipping
                // the rowset-name check in SportEventsRow.Obj.
                typedRows[count] = new SportEventsRow(rows[count]);
            }
            return typedRows;
        }
        /// <summary>
        /// Static copy of the relation string used above; the triple underscore stands for the " -
        /// " in the name.
        /// </summary>
        public static string RelationNameSportEventTypes___SportEvents {
            get {
                return "SportEventTypes - SportEvents";
            }
        }
    }
}
