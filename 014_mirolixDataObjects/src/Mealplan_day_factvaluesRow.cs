/*
 * Wraps a row of the Mealplan_day_factvalues rowset: a plan-day key, a day number, a unit
 * description and two double totals. The typed properties read and write the wrapped C1DataRow by
 * ordinal, and Obj returns null for rows from any other rowset. GetMealPlanDaysRow links each row
 * back to its plan day.
 */
using C1.Data;

#pragma warning disable 1591

namespace mirolix.DataObjects {
    public class Mealplan_day_factvaluesRow {
        
        private C1DataRow _c1DataRow;
        
        internal Mealplan_day_factvaluesRow(C1DataRow row) {
                this._c1DataRow = row;
            }
        
        /// <summary>
        /// Returns null for a null row or when CheckFullRowsetName rejects
        /// "Mealplan_day_factvalues"; otherwise it wraps the row.
        /// </summary>
        public static Mealplan_day_factvaluesRow Obj(C1DataRow row) {
                if ((row == null)) {
                        return null;
                    }
                if (!(row.CheckFullRowsetName("", @"Mealplan_day_factvalues"))) {
                        return null;
                    }
                return new Mealplan_day_factvaluesRow(row);
            }
        
        public C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "Mealplan_day_factvalues";
            }
        }
        
        public int MealPlanDayKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsMealPlanDayKeyNull() {
                return this._c1DataRow.IsFieldValueNull(0);
            }
        
        public void SetMealPlanDayKeyNull() {
                this._c1DataRow.SetFieldValueNull(0);
            }
        
        public static string FieldNameMealPlanDayKey {
            get {
                return "MealPlanDayKey";
            }
        }
        
        /// <summary>
        /// Ordinal 1, immediately after the key; unboxed as int.
        /// </summary>
        public int DayNumber {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsDayNumberNull() {
                return this._c1DataRow.IsFieldValueNull(1);
            }
        
        public void SetDayNumberNull() {
                this._c1DataRow.SetFieldValueNull(1);
            }
        
        public static string FieldNameDayNumber {
            get {
                return "DayNumber";
            }
        }
        
        public string FactUOMDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsFactUOMDescNull() {
                return this._c1DataRow.IsFieldValueNull(2);
            }
        
        public void SetFactUOMDescNull() {
                this._c1DataRow.SetFieldValueNull(2);
            }
        
        public static string FieldNameFactUOMDesc {
            get {
                return "FactUOMDesc";
            }
        }
        
        /// <summary>
        /// Unboxed as double from ordinal 3. A boxed float or decimal in this column throws
        /// InvalidCastException rather than converting, so the stored type must be exactly double.
        /// </summary>
        public double Day_SumFactValue {
            get {
                return ((double)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsDay_SumFactValueNull() {
                return this._c1DataRow.IsFieldValueNull(3);
            }
        
        public void SetDay_SumFactValueNull() {
                this._c1DataRow.SetFieldValueNull(3);
            }
        
        public static string FieldNameDay_SumFactValue {
            get {
                return "Day_SumFactValue";
            }
        }
        
        /// <summary>
        /// Ordinal 4 with the same double requirement as Day_SumFactValue; this class does not
        /// compute or check the value.
        /// </summary>
        public double Day_SumDailyPercent {
            get {
                return ((double)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsDay_SumDailyPercentNull() {
                return this._c1DataRow.IsFieldValueNull(4);
            }
        
        public void SetDay_SumDailyPercentNull() {
                this._c1DataRow.SetFieldValueNull(4);
            }
        
        public static string FieldNameDay_SumDailyPercent {
            get {
                return "Day_SumDailyPercent";
            }
        }
        
        /// <summary>
        /// Parent lookup through "MealPlanDays - Mealplan_day_factvalues". It wraps the result in
        /// MealPlanDaysRow, or returns null when no day row is linked.
        /// </summary>
        public MealPlanDaysRow GetMealPlanDaysRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("MealPlanDays - Mealplan_day_factvalues");
                if ((_result == null)) {
                        return null;
                    }
                return new MealPlanDaysRow(_result);
            }
    }
}
