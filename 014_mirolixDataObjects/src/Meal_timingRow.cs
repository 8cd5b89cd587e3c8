/*
 * Wraps one row of the Meal_timing rowset and maps its two columns, an integer key at position 0
 * and a text description at position 1, to typed properties with null tests and stored names. It
 * has no relation navigation, and outside the assembly it is reached only through Obj.
 */
#pragma warning disable 1591
namespace mirolix.DataObjects {
    
    /// <summary>
    ///Represents strongly named DataRow class.
    ///</summary>
    public class Meal_timingRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Meal_timingRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }

        /// <summary>
        /// A null row, or a row from any rowset other than Meal_timing, gives null.
        /// </summary>
        public static Meal_timingRow Obj(C1.Data.C1DataRow row) {
            if ((row == null)) {
                return null;
            }

            if ((row.CheckFullRowsetName("", "Meal_timing") == false)) {
                return null;
            }

            return new Meal_timingRow(row);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "Meal_timing";
            }
        }

        public int MealTimingKey {
            get {
                // Unboxing to int needs column 0 to unbox as int; test IsMealTimingKeyNull first
                // when it may be empty.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsMealTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetMealTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameMealTimingKey {
            get {
                return "MealTimingKey";
            }
        }

        public string TimingDesc {
            get {
                // The cast to string throws if the description holds a non-string value.
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsTimingDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetTimingDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameTimingDesc {
            get {
                // The stored name equals the property name.
                return "TimingDesc";
            }
        }
    }
}
#pragma warning restore 1591
