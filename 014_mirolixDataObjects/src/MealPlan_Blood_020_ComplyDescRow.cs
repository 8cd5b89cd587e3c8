/*
 * Presents a row of the MealPlan_Blood_020_ComplyDesc rowset as five typed columns, pairing key
 * columns with their description text. Instances come from Obj, which validates the rowset name,
 * or from other wrappers in the assembly. All accessors read and write the wrapped C1DataRow by
 * ordinal. The single relation method returns the MealPlanDays parent of the row.
 */
using C1.Data;

#pragma warning disable 1591

namespace mirolix.DataObjects {
    public class MealPlan_Blood_020_ComplyDescRow {
        
        private C1DataRow _c1DataRow;
        
        internal MealPlan_Blood_020_ComplyDescRow(C1DataRow row) {
                this._c1DataRow = row;
            }
        
        /// <summary>
        /// Returns null unless the row is non-null and CheckFullRowsetName accepts this table's
        /// name.
        /// </summary>
        public static MealPlan_Blood_020_ComplyDescRow Obj(C1DataRow row) {
                if ((row == null)) {
                        return null;
                    }
                if (!(row.CheckFullRowsetName("", @"MealPlan_Blood_020_ComplyDesc"))) {
                        return null;
                    }
                return new MealPlan_Blood_020_ComplyDescRow(row);
            }
        
        public C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "MealPlan_Blood_020_ComplyDesc";
            }
        }
        
        /// <summary>
        /// Here MealPlanDayKey sits at ordinal 0, while in MealEventsRow the column of the same
        /// name is at ordinal 3. Each wrapper's ordinals are specific to its own rowset and must
        /// not be copied between classes.
        /// </summary>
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
        
        public int ComplianceKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsComplianceKeyNull() {
                return this._c1DataRow.IsFieldValueNull(1);
            }
        
        public void SetComplianceKeyNull() {
                this._c1DataRow.SetFieldValueNull(1);
            }
        
        public static string FieldNameComplianceKey {
            get {
                return "ComplianceKey";
            }
        }
        
        /// <summary>
        /// Unboxed as int from ordinal 2; it is separate from BloodTypeDesc at ordinal 3, and
        /// setting one does not update the other.
        /// </summary>
        public int BloodTypeKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsBloodTypeKeyNull() {
                return this._c1DataRow.IsFieldValueNull(2);
            }
        
        public void SetBloodTypeKeyNull() {
                this._c1DataRow.SetFieldValueNull(2);
            }
        
        public static string FieldNameBloodTypeKey {
            get {
                return "BloodTypeKey";
            }
        }
        
        public string BloodTypeDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsBloodTypeDescNull() {
                return this._c1DataRow.IsFieldValueNull(3);
            }
        
        public void SetBloodTypeDescNull() {
                this._c1DataRow.SetFieldValueNull(3);
            }
        
        public static string FieldNameBloodTypeDesc {
            get {
                return "BloodTypeDesc";
            }
        }
        
        /// <summary>
        /// String column at ordinal 4; as with the key columns, a null value must be detected with
        /// IsComplianceDescNull before reading.
        /// </summary>
        public string ComplianceDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsComplianceDescNull() {
                return this._c1DataRow.IsFieldValueNull(4);
            }
        
        public void SetComplianceDescNull() {
                this._c1DataRow.SetFieldValueNull(4);
            }
        
        public static string FieldNameComplianceDesc {
            get {
                return "ComplianceDesc";
            }
        }
        
        /// <summary>
        /// Follows "MealPlanDays - MealPlan_Blood_020_ComplyDesc" up to the day row and returns
        /// null when there is none.
        /// </summary>
        public MealPlanDaysRow GetMealPlanDaysRow() {
                C1DataRow _result = this._c1DataRow.GetParentRow("MealPlanDays - MealPlan_Blood_020_ComplyDesc");
                if ((_result == null)) {
                        return null;
                    }
                return new MealPlanDaysRow(_result);
            }
    }
}
