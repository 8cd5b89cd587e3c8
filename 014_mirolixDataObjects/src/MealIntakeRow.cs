/*
 * Maps one C1DataRow of the MealIntake rowset onto typed properties for its five columns, using
 * fixed ordinals 0 to 4. Obj filters out null rows and rows from other rowsets; the relation
 * methods wrap rows found from here without checking. Two parent lookups link an intake row to its
 * MealEventTiming row and its MealPlanRecipes row, so callers can move from an intake record to
 * both of the rows it refers to.
 */
using C1.Data;

#pragma warning disable 1591

namespace mirolix.DataObjects {
    public class MealIntakeRow {
        
        private C1DataRow _c1DataRow;
        
        internal MealIntakeRow(C1DataRow row) {
                this._c1DataRow = row;
            }
        
        /// <summary>
        /// Null input or a rejected rowset name gives null; for example, a MealEvents row passed
        /// here returns null.
        /// </summary>
        public static MealIntakeRow Obj(C1DataRow row) {
                if ((row == null)) {
                        return null;
                    }
                if (!(row.CheckFullRowsetName("", @"MealIntake"))) {
                        return null;
                    }
                return new MealIntakeRow(row);
            }
        
        public C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "MealIntake";
            }
        }
        
        public int MealIntakeKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsMealIntakeKeyNull() {
                return this._c1DataRow.IsFieldValueNull(0);
            }
        
        public void SetMealIntakeKeyNull() {
                this._c1DataRow.SetFieldValueNull(0);
            }
        
        public static string FieldNameMealIntakeKey {
            get {
                return "MealIntakeKey";
            }
        }
        
        public int MealPlanRecipeKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsMealPlanRecipeKeyNull() {
                return this._c1DataRow.IsFieldValueNull(1);
            }
        
        public void SetMealPlanRecipeKeyNull() {
                this._c1DataRow.SetFieldValueNull(1);
            }
        
        public static string FieldNameMealPlanRecipeKey {
            get {
                return "MealPlanRecipeKey";
            }
        }
        
        /// <summary>
        /// The unboxing cast needs a boxed bool in the column; a numeric value such as 0 or 1
        /// throws InvalidCastException.
        /// </summary>
        public bool ConsumedFlag {
            get {
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsConsumedFlagNull() {
                return this._c1DataRow.IsFieldValueNull(2);
            }
        
        public void SetConsumedFlagNull() {
                this._c1DataRow.SetFieldValueNull(2);
            }
        
        public static string FieldNameConsumedFlag {
            get {
                return "ConsumedFlag";
            }
        }
        
        /// <summary>
        /// The cast is an unboxing to float, which succeeds only for a boxed float. A column that
        /// stores a double, for example 1.5 as double, throws InvalidCastException instead of
        /// converting.
        /// </summary>
        public float Portions {
            get {
                return ((float)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsPortionsNull() {
                return this._c1DataRow.IsFieldValueNull(3);
            }
        
        public void SetPortionsNull() {
                this._c1DataRow.SetFieldValueNull(3);
            }
        
        public static string FieldNamePortions {
            get {
                return "Portions";
            }
        }
        
        /// <summary>
        /// The lowercase k is part of the property name, the method names and the FieldName string
        /// alike, so code that looks up this column by name must use that spelling.
        /// </summary>
        public int MealEventTimingkey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsMealEventTimingkeyNull() {
                return this._c1DataRow.IsFieldValueNull(4);
            }
        
        public void SetMealEventTimingkeyNull() {
                this._c1DataRow.SetFieldValueNull(4);
            }
        
        public static string FieldNameMealEventTimingkey {
            get {
                return "MealEventTimingkey";
            }
        }
        
        /// <summary>
        /// Uses the same relation name that MealEventTimingRow exposes as
        /// RelationNameMealEventTiming___MealIntake. It returns null when the intake row has no
        /// timing parent.
        /// </summary>
        public MealEventTimingRow GetMealEventTimingRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("MealEventTiming - MealIntake");
                if ((_result == null)) {
                        return null;
                    }
                return new MealEventTimingRow(_result);
            }
        
        public MealPlanRecipesRow GetMealPlanRecipesRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("MealPlanRecipes - MealIntake");
                if ((_result == null)) {
                        return null;
                    }
                return new MealPlanRecipesRow(_result);
            }
    }
}
