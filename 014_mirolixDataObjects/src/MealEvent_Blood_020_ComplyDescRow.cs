/*
 * Wraps one row of the MealEvent_Blood_020_ComplyDesc rowset and exposes its nine columns,
 * positions 0 through 8, as typed properties, each with a null test, a null setter and its stored
 * column name. Every accessor reads or writes straight through the wrapped row, so the class keeps
 * no copy of the data. Unlike the cost wrappers it has no parent or child navigation, and code
 * outside the assembly can get an instance only through Obj.
 */
#pragma warning disable 1591
namespace mirolix.DataObjects {
    
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class MealEvent_Blood_020_ComplyDescRow {
        /// <summary>
        /// Every accessor below shares this row, so setting a property changes the row in place.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        internal MealEvent_Blood_020_ComplyDescRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }

        /// <summary>
        /// Gives null for a null row or for one whose rowset name differs from TableName, so a row
        /// from another rowset is turned away quietly instead of raising an error.
        /// </summary>
        public static MealEvent_Blood_020_ComplyDescRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }

            if ((row.CheckFullRowsetName("", "MealEvent_Blood_020_ComplyDesc") == false)) {
                return null;
            }

            return new MealEvent_Blood_020_ComplyDescRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "MealEvent_Blood_020_ComplyDesc";
            }
        }

        public int AthleteKey {
            get {
                // Column positions are fixed: AthleteKey is 0, MealEventKey 1, BloodTypeKey 2,
                // ComplianceKey 3, and so on up to Comply_Level_Reading at 8, so the rowset's
                // column order cannot change unless these indexes are renumbered.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Call this before reading AthleteKey when the column may be empty, because the getter's
        /// unboxing cast needs a value that unboxes to int.
        /// </summary>
        public bool IsAthleteKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// The int setter cannot take null, so this is the only way to empty column 0.
        /// </summary>
        public void SetAthleteKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }

        public int MealEventKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsMealEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetMealEventKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameMealEventKey {
            get {
                return "MealEventKey";
            }
        }

        public int BloodTypeKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsBloodTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetBloodTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameBloodTypeKey {
            get {
                return "BloodTypeKey";
            }
        }

        public int ComplianceKey {
            get {
                return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsComplianceKeyNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetComplianceKeyNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameComplianceKey {
            get {
                return "ComplianceKey";
            }
        }

        public string BloodTypeDesc {
            get {
                // The cast to string throws InvalidCastException if column 4 holds an object of
                // any other type.
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsBloodTypeDescNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetBloodTypeDescNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameBloodTypeDesc {
            get {
                return "BloodTypeDesc";
            }
        }

        public string ComplianceDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsComplianceDescNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetComplianceDescNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameComplianceDesc {
            get {
                return "ComplianceDesc";
            }
        }

        public System.DateTime EventDate {
            get {
                // Column 6 must hold a boxed DateTime for this unboxing to succeed; a date stored
                // as text fails here.
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsEventDateNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetEventDateNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameEventDate {
            get {
                return "EventDate";
            }
        }

        public string AthleteName {
            get {
                // AthleteName is at position 7 here, but at 2 in MealEvent_AthleteCostRow and at 3
                // in MealEvent_CostChartRow, so indexes cannot be copied from one wrapper to
                // another.
                return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }

        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }

        public double Comply_Level_Reading {
            get {
                // Unboxing to double means a stored float or decimal throws instead of being
                // converted.
                return ((double)(_c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                _c1DataRow.SetFieldValue(8, value);
            }
        }

        public bool IsComply_Level_ReadingNull() {
            return _c1DataRow.IsFieldValueNull(8);
        }

        public void SetComply_Level_ReadingNull() {
            _c1DataRow.SetFieldValueNull(8);
        }

        /// <summary>
        /// Here the stored name equals the property name, underscores included, unlike "Meal Event
        /// Cost" in the cost wrappers.
        /// </summary>
        public static string FieldNameComply_Level_Reading {
            get {
                return "Comply_Level_Reading";
            }
        }
    }
}
#pragma warning restore 1591
