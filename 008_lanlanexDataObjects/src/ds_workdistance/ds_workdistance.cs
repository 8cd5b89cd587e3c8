/*
 * Wraps untyped C1.Data.C1DataRow records of the ds_workdistance dataset in typed row classes, one
 * per table view: ExerciseWorkDistance, Exer_EquipExer, Exer_UOMclass and Exer_UOMdistance_Info.
 * Each wrapper holds a single row, reads and writes columns by fixed ordinal position, and casts
 * the stored object to the column's .NET type. Callers get a wrapper from the static Obj factory,
 * which checks that the row belongs to the expected rowset, while relation helpers build wrappers
 * directly for parent or child rows found through named relations. Static name properties give the
 * table view, column and relation names as strings for code that addresses the schema by name.
 */
namespace lanlanex.DataObjects.ds_workdistance {
    #region ExerciseWorkDistanceRow
    /// <summary>
    /// Typed view of one ExerciseWorkDistance row; it stores no data of its own, so every get and
    /// set goes straight to the wrapped row, and two wrappers around the same row see each other's
    /// changes.
    /// </summary>
    public class ExerciseWorkDistanceRow {
        /// <summary>
        /// Set once in the constructor and never reassigned; every accessor dereferences it without
        /// a null check.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// Internal, so outside code goes through Obj; the relation helpers call it directly and
        /// skip the rowset check that Obj performs, and it accepts null without complaint.
        /// </summary>
        internal ExerciseWorkDistanceRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        /// <summary>
        /// Returns null rather than throwing when given null or a row whose full rowset name is not
        /// ds_workdistance / ExerciseWorkDistance, so callers must test the result; for a null
        /// argument the || short-circuits and CheckFullRowsetName is never called.
        /// </summary>
        public static ExerciseWorkDistanceRow Obj(C1.Data.C1DataRow c1DataRow) {
            return ((c1DataRow == null) || (! c1DataRow.CheckFullRowsetName("ds_workdistance", "ExerciseWorkDistance")))? null: new ExerciseWorkDistanceRow(c1DataRow);
        }
        /// <summary>
        /// Gives back the same row object the wrapper was built from, for callers that need the
        /// untyped API.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        //TableViewName constant
        public static string TableViewName {
            // Same literal as the view name checked in Obj; keep the two in step if the view is
            // renamed.
            get {
                return "ExerciseWorkDistance";
            }
        }

        #region WorkDistanceKey
        public int WorkDistanceKey {
            get {
                // Column ordinal 0, unboxed with an int cast; since an int cannot be null, use
                // IsWorkDistanceKeyNull to detect a null value before reading.
                return (int) _c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Checks the null state of ordinal 0 without the int cast that the getter performs.
        /// </summary>
        public bool IsWorkDistanceKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Stores a null at ordinal 0, which the setter cannot do because it takes a non-nullable
        /// int.
        /// </summary>
        public void SetWorkDistanceKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        //FieldName constant
        public static string FieldNameWorkDistanceKey {
            // Column name for ordinal 0; the ordinals used by the accessors and these names must
            // describe the same column order.
            get {
                return "WorkDistanceKey";
            }
        }
        #endregion
        #region AthleteKey
        public int AthleteKey {
            get {
                return (int) _c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsAthleteKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        //FieldName constant
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        #endregion
        #region Distance
        public float Distance {
            get {
                // Unboxing needs the stored object to be exactly a boxed float; a value held as
                // double or decimal makes this cast throw instead of converting.
                return (float) _c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsDistanceNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetDistanceNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        //FieldName constant
        public static string FieldNameDistance {
            get {
                return "Distance";
            }
        }
        #endregion
        #region EquipmentExerciseKey
        public int EquipmentExerciseKey {
            get {
                return (int) _c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsEquipmentExerciseKeyNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetEquipmentExerciseKeyNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        //FieldName constant
        public static string FieldNameEquipmentExerciseKey {
            get {
                return "EquipmentExerciseKey";
            }
        }
        #endregion
        public Exer_Athlete_InfoRow GetExer_Athlete_InfoRow() {
            // A row with no parent under this relation gives null, which is passed on rather than
            // wrapped.
            C1.Data.C1DataRow r = _c1DataRow.GetParentRow("Exer_Athlete_Info - ExerciseWorkDistance");
            return (r == null)? null: new Exer_Athlete_InfoRow(r);
        }
    }
    #endregion
    #region Exer_EquipExerRow
    /// <summary>
    /// Typed view of one Exer_EquipExer row, with an int key at ordinal 0 and three string columns
    /// after it.
    /// </summary>
    public class Exer_EquipExerRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Exer_EquipExerRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        public static Exer_EquipExerRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Accepts only rows from view Exer_EquipExer of ds_workdistance; any other row, or
            // null, gives null.
            return ((c1DataRow == null) || (! c1DataRow.CheckFullRowsetName("ds_workdistance", "Exer_EquipExer")))? null: new Exer_EquipExerRow(c1DataRow);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        //TableViewName constant
        public static string TableViewName {
            get {
                return "Exer_EquipExer";
            }
        }

        #region EquipmentExcerciseKey
        /// <summary>
        /// Keeps the spelling EquipmentExcerciseKey, which differs from EquipmentExerciseKey on
        /// ExerciseWorkDistanceRow; code that matches the two must use each name as written.
        /// </summary>
        public int EquipmentExcerciseKey {
            get {
                return (int) _c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsEquipmentExcerciseKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetEquipmentExcerciseKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        //FieldName constant
        public static string FieldNameEquipmentExcerciseKey {
            get {
                return "EquipmentExcerciseKey";
            }
        }
        #endregion
        #region Equipment_Exerercise
        public string Equipment_Exerercise {
            get {
                // String columns use a reference cast, so a stored object of another type throws
                // InvalidCastException rather than being converted to text.
                return (string) _c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsEquipment_ExererciseNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetEquipment_ExererciseNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        //FieldName constant
        public static string FieldNameEquipment_Exerercise {
            get {
                // Returns a name with a space, unlike the property Equipment_Exerercise; use this
                // constant, not the property name, when addressing the column by name.
                return "Equipment Exerercise";
            }
        }
        #endregion
        #region Equipment
        public string Equipment {
            get {
                return (string) _c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsEquipmentNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetEquipmentNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        //FieldName constant
        public static string FieldNameEquipment {
            get {
                return "Equipment";
            }
        }
        #endregion
        #region Exercise
        public string Exercise {
            get {
                return (string) _c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsExerciseNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetExerciseNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        //FieldName constant
        public static string FieldNameExercise {
            get {
                return "Exercise";
            }
        }
        #endregion
    }
    #endregion
    #region Exer_UOMclassRow
    /// <summary>
    /// Typed view of one Exer_UOMclass row, the parent side of two named relations whose child rows
    /// it returns as typed arrays.
    /// </summary>
    public class Exer_UOMclassRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Exer_UOMclassRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        public static Exer_UOMclassRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Accepts only rows from view Exer_UOMclass of ds_workdistance; null or a foreign row
            // gives null.
            return ((c1DataRow == null) || (! c1DataRow.CheckFullRowsetName("ds_workdistance", "Exer_UOMclass")))? null: new Exer_UOMclassRow(c1DataRow);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        //TableViewName constant
        public static string TableViewName {
            get {
                return "Exer_UOMclass";
            }
        }

        #region UOMClassKey
        public int UOMClassKey {
            get {
                return (int) _c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsUOMClassKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetUOMClassKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        //FieldName constant
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }
        #endregion
        #region UOMClassDesc
        public string UOMClassDesc {
            get {
                return (string) _c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsUOMClassDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetUOMClassDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        //FieldName constant
        public static string FieldNameUOMClassDesc {
            get {
                return "UOMClassDesc";
            }
        }
        #endregion
        //Exer_UOMclass - Exer_Athlete_Info relationship
        public Exer_Athlete_InfoRow[] GetExer_Athlete_InfoRows() {
            // Gets the raw child rows through the named relation and wraps each one, so the result
            // has the same length and order as the rows array; an empty rows array gives an empty
            // result.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("Exer_UOMclass - Exer_Athlete_Info");
            int num = rows.Length;
            Exer_Athlete_InfoRow[] retRows = new Exer_Athlete_InfoRow[num];
            for (int ndx = 0; ndx < num; ndx ++) {
                // Uses the internal constructor, so no rowset check is made on the children.
                retRows[ndx] = new Exer_Athlete_InfoRow(rows[ndx]);
            }
            return retRows;
        }

        /// <summary>
        /// Same literal that GetExer_Athlete_InfoRows passes to GetChildRows; changing one without
        /// the other splits them.
        /// </summary>
        public static string RelationNameExer_UOMclass___Exer_Athlete_Info {
            get {
                return "Exer_UOMclass - Exer_Athlete_Info";
            }
        }
        //Exer_UOMclass - Exer_UOMdistance_Info relationship
        public Exer_UOMdistance_InfoRow[] GetExer_UOMdistance_InfoRows() {
            // Same pattern as GetExer_Athlete_InfoRows, but for the Exer_UOMdistance_Info
            // children.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("Exer_UOMclass - Exer_UOMdistance_Info");
            int num = rows.Length;
            Exer_UOMdistance_InfoRow[] retRows = new Exer_UOMdistance_InfoRow[num];
            for (int ndx = 0; ndx < num; ndx ++) {
                retRows[ndx] = new Exer_UOMdistance_InfoRow(rows[ndx]);
            }
            return retRows;
        }

        public static string RelationNameExer_UOMclass___Exer_UOMdistance_Info {
            get {
                return "Exer_UOMclass - Exer_UOMdistance_Info";
            }
        }
    }
    #endregion
    #region Exer_UOMdistance_InfoRow
    /// <summary>
    /// Typed view of one Exer_UOMdistance_Info row, holding a UOM key, description and UOMClassKey,
    /// and able to navigate to its Exer_UOMclass parent.
    /// </summary>
    public class Exer_UOMdistance_InfoRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Exer_UOMdistance_InfoRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        public static Exer_UOMdistance_InfoRow Obj(C1.Data.C1DataRow c1DataRow) {
            // Accepts only rows from view Exer_UOMdistance_Info of ds_workdistance; null or a
            // foreign row gives null.
            return ((c1DataRow == null) || (! c1DataRow.CheckFullRowsetName("ds_workdistance", "Exer_UOMdistance_Info")))? null: new Exer_UOMdistance_InfoRow(c1DataRow);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        //TableViewName constant
        public static string TableViewName {
            get {
                return "Exer_UOMdistance_Info";
            }
        }

        #region UOMKey
        public int UOMKey {
            get {
                return (int) _c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsUOMKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetUOMKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        //FieldName constant
        public static string FieldNameUOMKey {
            get {
                return "UOMKey";
            }
        }
        #endregion
        #region UOMDesc
        public string UOMDesc {
            get {
                return (string) _c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsUOMDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetUOMDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        //FieldName constant
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        #endregion
        #region UOMClassKey
        public int UOMClassKey {
            get {
                // UOMClassKey sits at ordinal 2 here but at ordinal 0 in Exer_UOMclassRow, so
                // ordinals belong to each view and cannot be copied between wrappers.
                return (int) _c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsUOMClassKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetUOMClassKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        //FieldName constant
        public static string FieldNameUOMClassKey {
            get {
                return "UOMClassKey";
            }
        }
        #endregion
        public Exer_UOMclassRow GetExer_UOMclassRow() {
            // Walks the same relation that Exer_UOMclassRow.GetExer_UOMdistance_InfoRows walks
            // from the parent side, so the two helpers navigate one relation in opposite
            // directions; null comes back when no parent is found.
            C1.Data.C1DataRow r = _c1DataRow.GetParentRow("Exer_UOMclass - Exer_UOMdistance_Info");
            return (r == null)? null: new Exer_UOMclassRow(r);
        }
    }
    #endregion
}
