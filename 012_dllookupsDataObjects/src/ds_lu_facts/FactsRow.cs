/*
 * Wraps one row of the Facts table in the ds_lu_facts rowset, exposing nine columns and one parent
 * navigation. Obj is the checked entry point and returns null for rows outside that table. The
 * internal constructor is for callers that already know the table. Integer, float and string
 * columns are read by position, while each of the three bool flags is read and written by column
 * name but nulled or tested by position. No getter tests for null itself, so callers should check
 * the matching Is...Null method first.
 */
namespace dl_lookups.DataObjects.ds_lu_facts {
    public class FactsRow {
        /// <summary>
        /// The single wrapped row. Every property reads or writes it directly, with nothing cached
        /// in this object.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        internal FactsRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static FactsRow Obj(C1.Data.C1DataRow row) {
            // The rowset name here is ds_lu_facts, not ds_lu_UOM. A row from the UOM rowset is
            // rejected even if its table name matched.
            if ((row == null) || !row.CheckFullRowsetName("ds_lu_facts", "Facts")) {
                return null;
            }
            return new FactsRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "Facts";
            }
        }
        public int FactKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsFactKeyNull() {
            return (_c1DataRow.IsFieldValueNull(0));
        }
        public void SetFactKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameFactKey {
            get {
                return "FactKey";
            }
        }
        public string FactDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsFactDescNull() {
            return (_c1DataRow.IsFieldValueNull(1));
        }
        public void SetFactDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameFactDesc {
            get {
                return "FactDesc";
            }
        }
        public bool FactActiveFlag {
            get {
                // FactActiveFlag goes through the indexer by name, while its null methods use
                // position 2. The name and the position must refer to the same column.
                return ((bool)(_c1DataRow[FieldNameFactActiveFlag]));
            }
            set {
                _c1DataRow[FieldNameFactActiveFlag] = value;
            }
        }
        public bool IsFactActiveFlagNull() {
            return (_c1DataRow.IsFieldValueNull(2));
        }
        public void SetFactActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameFactActiveFlag {
            get {
                return "FactActiveFlag";
            }
        }
        public int FactTypeKey {
            get {
                // Position 3, cast to int. GetFactType_InfoRow finds the parent through the
                // relation, not by reading this value.
                return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsFactTypeKeyNull() {
            return (_c1DataRow.IsFieldValueNull(3));
        }
        public void SetFactTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameFactTypeKey {
            get {
                return "FactTypeKey";
            }
        }
        public int DisplaySeq {
            get {
                // Position 4, cast to int. This class only stores it and does not sort by it.
                return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsDisplaySeqNull() {
            return (_c1DataRow.IsFieldValueNull(4));
        }
        public void SetDisplaySeqNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameDisplaySeq {
            get {
                return "DisplaySeq";
            }
        }
        public int FactUOMKey {
            get {
                // Position 5, cast to int. This class offers no navigation from this key to a unit
                // row.
                return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsFactUOMKeyNull() {
            return (_c1DataRow.IsFieldValueNull(5));
        }
        public void SetFactUOMKeyNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameFactUOMKey {
            get {
                return "FactUOMKey";
            }
        }
        public float DailyMaxValue {
            get {
                // Position 6 is cast directly to float, so no conversion or limit check is applied
                // by this wrapper.
                return ((float)(_c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        public bool IsDailyMaxValueNull() {
            return (_c1DataRow.IsFieldValueNull(6));
        }
        public void SetDailyMaxValueNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameDailyMaxValue {
            get {
                return "DailyMaxValue";
            }
        }
        public bool SupplementFlag {
            get {
                // Read by name, while IsSupplementFlagNull and SetSupplementFlagNull address
                // position 7.
                return ((bool)(_c1DataRow[FieldNameSupplementFlag]));
            }
            set {
                _c1DataRow[FieldNameSupplementFlag] = value;
            }
        }
        public bool IsSupplementFlagNull() {
            return (_c1DataRow.IsFieldValueNull(7));
        }
        public void SetSupplementFlagNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
        public static string FieldNameSupplementFlag {
            get {
                return "SupplementFlag";
            }
        }
        public bool IngredientFlag {
            get {
                // IngredientFlag is the last column, so its null methods use position 8, the
                // highest index in this class.
                return ((bool)(_c1DataRow[FieldNameIngredientFlag]));
            }
            set {
                _c1DataRow[FieldNameIngredientFlag] = value;
            }
        }
        public bool IsIngredientFlagNull() {
            return (_c1DataRow.IsFieldValueNull(8));
        }
        public void SetIngredientFlagNull() {
            _c1DataRow.SetFieldValueNull(8);
        }
        public static string FieldNameIngredientFlag {
            get {
                return "IngredientFlag";
            }
        }
        public DataObjects.ds_lu_facts.FactType_InfoRow GetFactType_InfoRow() {
            // Climbs the FactType_Info - Facts relation. When no parent exists, the method returns
            // null instead of a wrapper.
            C1.Data.C1DataRow foreignRow = _c1DataRow.GetParentRow("FactType_Info - Facts");
            if (foreignRow == null) {
                return null;
            }
            return new DataObjects.ds_lu_facts.FactType_InfoRow(foreignRow);
        }
    }
}
