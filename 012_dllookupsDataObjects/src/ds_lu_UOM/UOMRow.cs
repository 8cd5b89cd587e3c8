/*
 * Wraps one row of the UOM table in the ds_lu_UOM rowset, giving typed access to its seventeen
 * columns and navigation across three relations. Obj validates the rowset and table before
 * wrapping, while the relation methods construct UOMtype_InfoRow, UOMmetricsRow and UOM_BaseRow
 * wrappers directly. Integer, string and float columns use position-based calls. Every bool flag
 * is read and written by column name, but its null test and null setter stay positional.
 * UOMmetricsRow.GetUOMRow and UOMtype_InfoRow.GetUOMRows walk the same relations from the other
 * end, so the relation names here and there must agree.
 */
namespace dl_lookups.DataObjects.ds_lu_UOM {
    public class UOMRow {
        /// <summary>
        /// The single wrapped row. No values are cached here, so two wrappers around the same row
        /// see each other's writes at once.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        internal UOMRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static UOMRow Obj(C1.Data.C1DataRow row) {
            // Returns null both for a null row and for a row whose rowset or table name differs.
            // Callers must check for null before using the result.
            if ((row == null) || !row.CheckFullRowsetName("ds_lu_UOM", "UOM")) {
                return null;
            }
            return new UOMRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "UOM";
            }
        }
        public int UOMKey {
            get {
                // Position 0 ties this getter to the table's first column. Test IsUOMKeyNull
                // before reading, because the getter does no null test itself.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsUOMKeyNull() {
            return (_c1DataRow.IsFieldValueNull(0));
        }
        public void SetUOMKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameUOMKey {
            get {
                return "UOMKey";
            }
        }
        public string UOMDesc {
            get {
                // Read by position 1 and cast to string. A null description should be detected
                // with IsUOMDescNull rather than by comparing the result.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsUOMDescNull() {
            return (_c1DataRow.IsFieldValueNull(1));
        }
        public void SetUOMDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        public bool UOMActiveFlag {
            get {
                // Flags go through the indexer by column name, but IsUOMActiveFlagNull and
                // SetUOMActiveFlagNull address position 2. If the column order changed, the name
                // would still work while the positional null calls would move to another column.
                return ((bool)(_c1DataRow[FieldNameUOMActiveFlag]));
            }
            set {
                _c1DataRow[FieldNameUOMActiveFlag] = value;
            }
        }
        public bool IsUOMActiveFlagNull() {
            return (_c1DataRow.IsFieldValueNull(2));
        }
        public void SetUOMActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameUOMActiveFlag {
            get {
                return "UOMActiveFlag";
            }
        }
        public int UOMTypeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsUOMTypeKeyNull() {
            return (_c1DataRow.IsFieldValueNull(3));
        }
        public void SetUOMTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameUOMTypeKey {
            get {
                return "UOMTypeKey";
            }
        }
        public int SeqNo {
            get {
                // SeqNo sits at position 4 and is cast to int. Any ordering based on it is up to
                // the caller, since nothing in this class sorts by it.
                return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsSeqNoNull() {
            return (_c1DataRow.IsFieldValueNull(4));
        }
        public void SetSeqNoNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameSeqNo {
            get {
                return "SeqNo";
            }
        }
        public bool BaseFlag {
            get {
                // BaseFlag is read by name, while its null methods use position 5, the column
                // right after SeqNo.
                return ((bool)(_c1DataRow[FieldNameBaseFlag]));
            }
            set {
                _c1DataRow[FieldNameBaseFlag] = value;
            }
        }
        public bool IsBaseFlagNull() {
            return (_c1DataRow.IsFieldValueNull(5));
        }
        public void SetBaseFlagNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameBaseFlag {
            get {
                return "BaseFlag";
            }
        }
        public float Factor {
            get {
                // Factor is cast directly to float at position 6, with no scaling applied here.
                return ((float)(_c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        public bool IsFactorNull() {
            return (_c1DataRow.IsFieldValueNull(6));
        }
        public void SetFactorNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameFactor {
            get {
                return "Factor";
            }
        }
        public bool WorkoutWeightFlag {
            get {
                // From this flag on, each flag's null methods use the next position in turn: 7 for
                // WorkoutWeightFlag up to 16 for IUFlag, matching the order of the getters in this
                // class.
                return ((bool)(_c1DataRow[FieldNameWorkoutWeightFlag]));
            }
            set {
                _c1DataRow[FieldNameWorkoutWeightFlag] = value;
            }
        }
        public bool IsWorkoutWeightFlagNull() {
            return (_c1DataRow.IsFieldValueNull(7));
        }
        public void SetWorkoutWeightFlagNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
        public static string FieldNameWorkoutWeightFlag {
            get {
                return "WorkoutWeightFlag";
            }
        }
        public bool MilligramFlag {
            get {
                return ((bool)(_c1DataRow[FieldNameMilligramFlag]));
            }
            set {
                _c1DataRow[FieldNameMilligramFlag] = value;
            }
        }
        public bool IsMilligramFlagNull() {
            return (_c1DataRow.IsFieldValueNull(8));
        }
        public void SetMilligramFlagNull() {
            _c1DataRow.SetFieldValueNull(8);
        }
        public static string FieldNameMilligramFlag {
            get {
                return "MilligramFlag";
            }
        }
        public bool ServingFlag {
            get {
                return ((bool)(_c1DataRow[FieldNameServingFlag]));
            }
            set {
                _c1DataRow[FieldNameServingFlag] = value;
            }
        }
        public bool IsServingFlagNull() {
            return (_c1DataRow.IsFieldValueNull(9));
        }
        public void SetServingFlagNull() {
            _c1DataRow.SetFieldValueNull(9);
        }
        public static string FieldNameServingFlag {
            get {
                return "ServingFlag";
            }
        }
        public bool DoseFlag {
            get {
                return ((bool)(_c1DataRow[FieldNameDoseFlag]));
            }
            set {
                _c1DataRow[FieldNameDoseFlag] = value;
            }
        }
        public bool IsDoseFlagNull() {
            return (_c1DataRow.IsFieldValueNull(10));
        }
        public void SetDoseFlagNull() {
            _c1DataRow.SetFieldValueNull(10);
        }
        public static string FieldNameDoseFlag {
            get {
                return "DoseFlag";
            }
        }
        public bool FactFlag {
            get {
                return ((bool)(_c1DataRow[FieldNameFactFlag]));
            }
            set {
                _c1DataRow[FieldNameFactFlag] = value;
            }
        }
        public bool IsFactFlagNull() {
            return (_c1DataRow.IsFieldValueNull(11));
        }
        public void SetFactFlagNull() {
            _c1DataRow.SetFieldValueNull(11);
        }
        public static string FieldNameFactFlag {
            get {
                return "FactFlag";
            }
        }
        public bool OzFlag {
            get {
                return ((bool)(_c1DataRow[FieldNameOzFlag]));
            }
            set {
                _c1DataRow[FieldNameOzFlag] = value;
            }
        }
        public bool IsOzFlagNull() {
            return (_c1DataRow.IsFieldValueNull(12));
        }
        public void SetOzFlagNull() {
            _c1DataRow.SetFieldValueNull(12);
        }
        public static string FieldNameOzFlag {
            get {
                return "OzFlag";
            }
        }
        public bool PortionFlag {
            get {
                return ((bool)(_c1DataRow[FieldNamePortionFlag]));
            }
            set {
                _c1DataRow[FieldNamePortionFlag] = value;
            }
        }
        public bool IsPortionFlagNull() {
            return (_c1DataRow.IsFieldValueNull(13));
        }
        public void SetPortionFlagNull() {
            _c1DataRow.SetFieldValueNull(13);
        }
        public static string FieldNamePortionFlag {
            get {
                return "PortionFlag";
            }
        }
        public bool CentimeterFlag {
            get {
                return ((bool)(_c1DataRow[FieldNameCentimeterFlag]));
            }
            set {
                _c1DataRow[FieldNameCentimeterFlag] = value;
            }
        }
        public bool IsCentimeterFlagNull() {
            return (_c1DataRow.IsFieldValueNull(14));
        }
        public void SetCentimeterFlagNull() {
            _c1DataRow.SetFieldValueNull(14);
        }
        public static string FieldNameCentimeterFlag {
            get {
                return "CentimeterFlag";
            }
        }
        public bool InchFlag {
            get {
                return ((bool)(_c1DataRow[FieldNameInchFlag]));
            }
            set {
                _c1DataRow[FieldNameInchFlag] = value;
            }
        }
        public bool IsInchFlagNull() {
            return (_c1DataRow.IsFieldValueNull(15));
        }
        public void SetInchFlagNull() {
            _c1DataRow.SetFieldValueNull(15);
        }
        public static string FieldNameInchFlag {
            get {
                return "InchFlag";
            }
        }
        public bool IUFlag {
            get {
                // IUFlag is the last column, so position 16 is the highest index any accessor in
                // this class uses.
                return ((bool)(_c1DataRow[FieldNameIUFlag]));
            }
            set {
                _c1DataRow[FieldNameIUFlag] = value;
            }
        }
        public bool IsIUFlagNull() {
            return (_c1DataRow.IsFieldValueNull(16));
        }
        public void SetIUFlagNull() {
            _c1DataRow.SetFieldValueNull(16);
        }
        public static string FieldNameIUFlag {
            get {
                return "IUFlag";
            }
        }
        public DataObjects.ds_lu_UOM.UOMtype_InfoRow GetUOMtype_InfoRow() {
            // The same relation name is used by UOMtype_InfoRow.GetUOMRows from the parent side. A
            // null result means this row has no matching type row.
            C1.Data.C1DataRow foreignRow = _c1DataRow.GetParentRow("UOMtype_Info - UOM");
            if (foreignRow == null) {
                return null;
            }
            return new DataObjects.ds_lu_UOM.UOMtype_InfoRow(foreignRow);
        }
        public DataObjects.ds_lu_UOM.UOMmetricsRow[] GetUOMmetricsRows() {
            // The whole result depends on this call. Its Length is used directly, so the returned
            // array is what sizes the wrapper array.
            C1.Data.C1DataRow[] foreignRows = _c1DataRow.GetChildRows("UOM - UOMmetrics");
            // The wrapper array has exactly as many entries as there are child rows, in the order
            // they came back. No children gives a zero-length array.
            int cnt = foreignRows.Length;
            DataObjects.ds_lu_UOM.UOMmetricsRow[] result = new DataObjects.ds_lu_UOM.UOMmetricsRow[cnt];
            for (int i = 0; (i < cnt); i = (i + 1)) {
                // Wraps with the constructor rather than Obj, so no table check runs. The relation
                // already fixes the child table.
                result[i] = new DataObjects.ds_lu_UOM.UOMmetricsRow(foreignRows[i]);
            }
            return result;
        }
        /// <summary>
        /// Repeats the literal used in GetUOMmetricsRows and in UOMmetricsRow.GetUOMRow, so a
        /// rename must change all three places.
        /// </summary>
        public static string RelationNameUOM___UOMmetrics {
            get {
                return "UOM - UOMmetrics";
            }
        }
        public DataObjects.ds_lu_UOM.UOM_BaseRow[] GetUOM_BaseRows() {
            // UOM_Base rows are reached here as children of this UOM row. UOMConversionsRow
            // reaches a UOM_Base row as its parent over a different relation.
            C1.Data.C1DataRow[] foreignRows = _c1DataRow.GetChildRows("UOM - UOM_Base");
            int cnt = foreignRows.Length;
            DataObjects.ds_lu_UOM.UOM_BaseRow[] result = new DataObjects.ds_lu_UOM.UOM_BaseRow[cnt];
            for (int i = 0; (i < cnt); i = (i + 1)) {
                result[i] = new DataObjects.ds_lu_UOM.UOM_BaseRow(foreignRows[i]);
            }
            return result;
        }
        /// <summary>
        /// Repeats the literal in GetUOM_BaseRows, and the two must stay identical.
        /// </summary>
        public static string RelationNameUOM___UOM_Base {
            get {
                return "UOM - UOM_Base";
            }
        }
    }
}
