/*
 * Wraps one row of the SportEventResults rowset in typed members. Each column is read and written
 * by its fixed ordinal position, and each has a null test, a null setter and a static string
 * naming the column. Instances come from Obj, which checks the rowset name, or from relation
 * getters on other wrappers, which build them directly. The wrapper keeps no copy of field values,
 * so every setter writes straight into the stored row. The two getters at the end climb from this
 * row to its SportEvents and SportPlanTraining parents by relation name.
 */
using C1.Data;
namespace lanlalin.DataObjects {
    public class SportEventResultsRow {
        /// <summary>
        /// The wrapper's sole state; every property and method below goes through this row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// Internal, so code outside this assembly has to use Obj. No null or rowset check happens
        /// here, so relation getters that call this constructor skip the check Obj makes.
        /// </summary>
        internal SportEventResultsRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }
        /// <summary>
        /// Returns null when the row is null or when CheckFullRowsetName rejects it for
        /// "SportEventResults" with an empty first argument. Otherwise it wraps the row, so callers
        /// holding an arbitrary C1DataRow must null-check the result.
        /// </summary>
        public static SportEventResultsRow Obj(C1.Data.C1DataRow dataRow) {
            if ((dataRow != null) && dataRow.CheckFullRowsetName("", "SportEventResults" )) {
                return new SportEventResultsRow(dataRow);
            }
            return null;
        }
        /// <summary>
        /// Hands back the same row object the wrapper uses, so changes made through it and through
        /// the typed setters land in one place.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        /// <summary>
        /// Static, so it is readable without an instance; it is the same string Obj passes to
        /// CheckFullRowsetName.
        /// </summary>
        public static string TableName {
             get {
                return "SportEventResults";
            }
        }
        /// <summary>
        /// Reads ordinal 0. The (int) cast unboxes, so the stored value must be a boxed int
        /// exactly; a boxed long or short throws InvalidCastException. If the rowset's column order
        /// changes, every ordinal in this class has to follow it.
        /// </summary>
        public int SportEventResultKey {
            get {
                                return (int)_c1DataRow.GetFieldValueNotNull(0);
                            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        /// <summary>
        /// Lets a caller detect a null column before the getter's unboxing cast runs.
        /// </summary>
        public bool IsSportEventResultKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetSportEventResultKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        /// <summary>
        /// Static counterpart of the property, giving the column name without needing a row.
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
        /// <summary>
        /// Ordinal 2, with the same exact-int unboxing rule as ordinal 0.
        /// </summary>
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
        /// Hrs (ordinal 3) and Minut (ordinal 4) unbox as int, while Sec (ordinal 9) unboxes as
        /// float, so only Sec can carry a fractional part.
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
        /// <summary>
        /// Unboxes as bool; a column stored as a number would throw here instead of converting.
        /// </summary>
        public bool DoneFlag {
            get {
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
        /// <summary>
        /// This is a reference cast rather than an unbox, so a value that is not a string throws
        /// InvalidCastException.
        /// </summary>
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
        /// <summary>
        /// Distance and Placement both unbox as float; a boxed double would throw
        /// InvalidCastException even though the value would fit.
        /// </summary>
        public float Distance {
            get {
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
        /// <summary>
        /// Float like Distance, unlike Hrs and Minut.
        /// </summary>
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
        /// <summary>
        /// Get the SportEventsRow relationship
        /// </summary>
        public SportEventsRow GetSportEventsRow() 
        {
            C1DataRow pRow;
            
            // The parent is looked up by this exact string, spaces and hyphen included.
            // SportEventsRow.GetSportEventResultsRows walks the same relation in the other
            // direction.
            pRow = _c1DataRow.GetParentRow("SportEvents - SportEventResults");
            // With no parent row, the method returns null rather than a wrapper around null.
            if (pRow == null)
                return null;
            // Built through the internal constructor, so no rowset-name check is made as Obj would
            // do.
            return new SportEventsRow(pRow);
            
        }
        /// <summary>
        /// Get the SportPlanTrainingRow relationship
        /// </summary>
        public SportPlanTrainingRow GetSportPlanTrainingRow() 
        {
            C1DataRow pRow;
            
            // Uses the "SportPlanTraining - SportEventResults" relation; as above, a missing
            // parent gives null and a found one is wrapped without a name check.
            pRow = _c1DataRow.GetParentRow("SportPlanTraining - SportEventResults");
            if (pRow == null)
                return null;
            return new SportPlanTrainingRow(pRow);
            
        }
    }
}
