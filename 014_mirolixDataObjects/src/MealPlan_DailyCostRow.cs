/*
 * Gives typed access to a MealPlan_DailyCost row: a plan-day key, a cost as double, a day number
 * and a weekday description. It follows the same pattern as the other wrappers: Obj for a checked
 * construction, ordinal-based accessors over one shared C1DataRow, and a parent lookup to
 * MealPlanDays.
 */
using C1.Data;

#pragma warning disable 1591

namespace mirolix.DataObjects {
    public class MealPlan_DailyCostRow {
        
        private C1DataRow _c1DataRow;
        
        internal MealPlan_DailyCostRow(C1DataRow row) {
                this._c1DataRow = row;
            }
        
        public static MealPlan_DailyCostRow Obj(C1DataRow row) {
                if ((row == null)) {
                        return null;
                    }
                if (!(row.CheckFullRowsetName("", @"MealPlan_DailyCost"))) {
                        return null;
                    }
                return new MealPlan_DailyCostRow(row);
            }
        
        public C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "MealPlan_DailyCost";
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
        /// The property is named with underscores, but the column name constant below contains
        /// spaces. Code that addresses this column by name must use FieldNameMeal_Daily_Cost, not
        /// the property name. The getter requires a boxed double.
        /// </summary>
        public double Meal_Daily_Cost {
            get {
                return ((double)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsMeal_Daily_CostNull() {
                return this._c1DataRow.IsFieldValueNull(1);
            }
        
        public void SetMeal_Daily_CostNull() {
                this._c1DataRow.SetFieldValueNull(1);
            }
        
        /// <summary>
        /// The only name constant here that differs from its property name; the accessors use
        /// ordinal 1, so they are unaffected by the spaces.
        /// </summary>
        public static string FieldNameMeal_Daily_Cost {
            get {
                return "Meal Daily Cost";
            }
        }
        
        /// <summary>
        /// Ordinal 2 here; in Mealplan_day_factvaluesRow, DayNumber is at ordinal 1.
        /// </summary>
        public int DayNumber {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsDayNumberNull() {
                return this._c1DataRow.IsFieldValueNull(2);
            }
        
        public void SetDayNumberNull() {
                this._c1DataRow.SetFieldValueNull(2);
            }
        
        public static string FieldNameDayNumber {
            get {
                return "DayNumber";
            }
        }
        
        public string WeekDayDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsWeekDayDescNull() {
                return this._c1DataRow.IsFieldValueNull(3);
            }
        
        public void SetWeekDayDescNull() {
                this._c1DataRow.SetFieldValueNull(3);
            }
        
        public static string FieldNameWeekDayDesc {
            get {
                return "WeekDayDesc";
            }
        }
        
        /// <summary>
        /// Returns the owning MealPlanDays row, or null when the relation finds no parent.
        /// </summary>
        public MealPlanDaysRow GetMealPlanDaysRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("MealPlanDays - MealPlan_DailyCost");
                if ((_result == null)) {
                        return null;
                    }
                return new MealPlanDaysRow(_result);
            }
    }
}
