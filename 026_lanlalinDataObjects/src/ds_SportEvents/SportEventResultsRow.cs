/*
 * Wraps one library data row from the SportEventResults table view of ds_SportEvents and exposes
 * ten columns as typed properties, each addressed by its column ordinal 0 to 9. Callers get a
 * wrapper from Obj, which checks the row's rowset name first, or from
 * SportEventsRow.GetSportEventResultsRows, which wraps child rows directly. Every property, null
 * test and null setter reads or writes the same wrapped row. GetSportEventsRow walks the named
 * relation back to the owning event.
 */
namespace lanlalin.DataObjects.ds_SportEvents {
    public class SportEventResultsRow {
        /// <summary>
        /// The only state. The wrapper keeps the row reference, so edits made through Row and edits
        /// made through the properties land on the same row object.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Does no rowset check, unlike Obj. Navigation methods in this assembly call it, such as
        /// SportEventsRow.GetSportEventResultsRows, whose rows already come from a named relation.
        /// </summary>
        internal SportEventResultsRow(C1.Data.C1DataRow a) {
            _c1DataRow = a;
        }

        public static SportEventResultsRow Obj(C1.Data.C1DataRow a) {
            // Returns null both for a null row and for a row of any other rowset, so callers must
            // null-check the result. The cast to object turns the null test into a plain reference
            // comparison, which bypasses any == operator the row type overloads.
            return (((object)a == null) || !a.CheckFullRowsetName("ds_SportEvents", "SportEventResults")) ? null : new SportEventResultsRow(a);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        /// <summary>
        /// Gives the same view name that Obj passes to CheckFullRowsetName.
        /// </summary>
        public static string TableViewName {
            get {
                return "SportEventResults";
            }
        }

        public int SportEventResultKey {
            get {
                // Columns are read by ordinal, so these indexes must follow the column order of
                // the table view. If the view's columns are reordered, every accessor reads the
                // wrong column. The value is cast straight to int, so call
                // IsSportEventResultKeyNull first when the column may be null.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsSportEventResultKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// A value-type setter cannot store null, so these Set...Null methods are the way to clear
        /// a column.
        /// </summary>
        public void SetSportEventResultKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Gives the column name as a string for code that addresses the column by name instead of
        /// by ordinal.
        /// </summary>
        public static string FieldNameSportEventResultKey {
            get {
                return "SportEventResultKey";
            }
        }

        public int SportEventKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsSportEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetSportEventKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameSportEventKey {
            get {
                return "SportEventKey";
            }
        }

        public int SportPlanTrainingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsSportPlanTrainingKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetSportPlanTrainingKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameSportPlanTrainingKey {
            get {
                return "SportPlanTrainingKey";
            }
        }

        /// <summary>
        /// Hrs, Minut and Sec are separate columns, and nothing here combines or normalizes them.
        /// Setting Minut to 75 stores 75 and leaves Hrs unchanged. Sec is a float, so 1 h 5 min
        /// 30.5 s is stored as Hrs 1, Minut 5, Sec 30.5.
        /// </summary>
        public int Hrs {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsHrsNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetHrsNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameHrs {
            get {
                return "Hrs";
            }
        }

        public int Minut {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsMinutNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetMinutNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameMinut {
            get {
                return "Minut";
            }
        }

        public bool DoneFlag {
            get {
                // Cast straight to bool, so test IsDoneFlagNull before reading a column that may
                // be null.
                return (bool)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsDoneFlagNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetDoneFlagNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameDoneFlag {
            get {
                return "DoneFlag";
            }
        }

        public string Notes {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(6);
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }

        public float Distance {
            get {
                // Distance, Placement and Sec are read with a direct float cast, unlike the int
                // columns.
                return (float)_c1DataRow.GetFieldValueNotNull(7);
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsDistanceNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }

        public void SetDistanceNull() {
            _c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameDistance {
            get {
                return "Distance";
            }
        }

        public float Placement {
            get {
                return (float)_c1DataRow.GetFieldValueNotNull(8);
            }
            set {
                _c1DataRow.SetFieldValue(8, value);
            }
        }

        public bool IsPlacementNull() {
            return _c1DataRow.IsFieldValueNull(8);
        }

        public void SetPlacementNull() {
            _c1DataRow.SetFieldValueNull(8);
        }

        public static string FieldNamePlacement {
            get {
                return "Placement";
            }
        }

        public float Sec {
            get {
                return (float)_c1DataRow.GetFieldValueNotNull(9);
            }
            set {
                _c1DataRow.SetFieldValue(9, value);
            }
        }

        public bool IsSecNull() {
            return _c1DataRow.IsFieldValueNull(9);
        }

        public void SetSecNull() {
            _c1DataRow.SetFieldValueNull(9);
        }

        public static string FieldNameSec {
            get {
                return "Sec";
            }
        }

        public SportEventsRow GetSportEventsRow() {
            // Follows the relation "SportEvents - SportEventResults", the same string
            // SportEventsRow uses for its child lookup. It returns null when GetParentRow returns
            // null. Otherwise it wraps the parent without the Obj rowset check.
            C1.Data.C1DataRow a = _c1DataRow.GetParentRow("SportEvents - SportEventResults");
            return a == null ? null : new SportEventsRow(a);
        }
    }
}
