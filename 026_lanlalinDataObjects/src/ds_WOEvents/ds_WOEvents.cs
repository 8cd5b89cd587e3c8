namespace lanlalin.DataObjects.ds_WOEvents {
    using System;

    /// <summary>Wrapper type for the WOEvent_Graph_Sum_load row view of the ds_WOEvents rowset</summary>
    public class WOEvent_Graph_Sum_loadRow {
        #region Row class infrastructure
        /// <summary>
        /// Every accessor reads and writes through this row by column ordinal, so the wrapper holds
        /// no state of its own. Two wrappers over the same row see each other's edits.
        /// </summary>
        C1.Data.C1DataRow _c1DataRow; // the underlying row


        // minimal internal constructor
        internal WOEvent_Graph_Sum_loadRow(C1.Data.C1DataRow row) {
            // The internal constructor skips the rowset check that Obj performs. Code in this
            // assembly must pass only rows of this view, or the fixed column ordinals below read
            // the wrong fields.
            _c1DataRow = row;
        }
        
        /// <summary>Creates a wrapper object for the editable ds_WOEvents.WOEvent_Graph_Sum_load view row.</summary>
        /// <param name="row">A C1DataRow that presumably contain data for a ds_WOEvents.WOEvent_Graph_Sum_load view row.</param>
        /// <returns>A typed wrapper object for the specified row.</returns>
        public static WOEvent_Graph_Sum_loadRow Obj(C1.Data.C1DataRow row) {
            // Returns null both for a null row and for a row from another rowset or view, so
            // callers must null-check the result before using it. The rowset and view names here
            // must match TableViewName and the rowset's own name exactly, or every call returns
            // null.
            return row == null || !row.CheckFullRowsetName("ds_WOEvents", "WOEvent_Graph_Sum_load") ? null : new WOEvent_Graph_Sum_loadRow(row);
        }
        

        /// <summary>Returns the underlying C1DataRow for this ds_WOEvents.WOEvent_Graph_Sum_load view row.</summary>
        public C1.Data.C1DataRow Row {
            get {
                // Returns the same row the wrapper was built on, so edits made directly on it show
                // through every typed accessor.
                return _c1DataRow;
            }
        }


        #endregion Row class infrastructure
        #region WOEvent_Graph_Sum_load Table View
        /// <summary>Identifies the WOEvent_Graph_Sum_load table view.</summary>
        public static string TableViewName { 
            get {
                // Must match the view name passed to CheckFullRowsetName in Obj. Change both
                // together.
                return "WOEvent_Graph_Sum_load";
            }
        }
        #endregion WOEvent_Graph_Sum_load Table View
        #region WOEventExerciseKey Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.WOEventExerciseKey".</summary>
        public int WOEventExerciseKey {
            get {
                // Ordinal 0 assumes WOEventExerciseKey is the first column of the view. Every
                // index in this class depends on the view's column order, so reordering the view's
                // columns means renumbering every accessor. The cast is an unboxing conversion, so
                // the stored value must be exactly an int.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                // Writes through to the underlying row by the same ordinal the getter reads.
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.WOEventExerciseKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWOEventExerciseKeyNull() {
            // Check this before reading the property when the column may hold NULL. The getter
            // only returns the type's own form of the value.
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWOEventExerciseKeyNull() {
            // Stores NULL in the field itself, unlike setting the property, which always stores a
            // concrete int.
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWOEventExerciseKey {
            get {
                // Must stay in step with the view's column name, since callers may look fields up
                // by this string instead of by ordinal.
                return "WOEventExerciseKey";
            }
        }
        #endregion WOEventExerciseKey Column Definition
        #region Sum_Load Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.Sum_Load".</summary>
        public int Sum_Load {
            get {
                // Ordinal 1. The unboxing cast requires the stored value to be exactly an int. A
                // long or decimal value from the source would fail here rather than convert.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.Sum_Load" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsSum_LoadNull() {
            // Use this to tell a true NULL apart from a stored value when the result feeds a
            // summed figure.
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetSum_LoadNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameSum_Load {
            get {
                return "Sum_Load";
            }
        }
        #endregion Sum_Load Column Definition
        #region Sum_Reps Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.Sum_Reps".</summary>
        public int Sum_Reps {
            get {
                // Ordinal 2. Same unboxing rule: the stored value must be exactly an int.
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.Sum_Reps" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsSum_RepsNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetSum_RepsNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameSum_Reps {
            get {
                return "Sum_Reps";
            }
        }
        #endregion Sum_Reps Column Definition
        #region Sum_WorkVolume Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.Sum_WorkVolume".</summary>
        public int Sum_WorkVolume {
            get {
                // Ordinal 3. An int can hold up to 2,147,483,647. The cast does not widen, so the
                // source column must deliver an int-typed value.
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.Sum_WorkVolume" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsSum_WorkVolumeNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetSum_WorkVolumeNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameSum_WorkVolume {
            get {
                return "Sum_WorkVolume";
            }
        }
        #endregion Sum_WorkVolume Column Definition
        #region Sum_BPMdif Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.Sum_BPMdif".</summary>
        public int Sum_BPMdif {
            get {
                // Ordinal 4. Read as a signed int, so negative differences come through unchanged.
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.Sum_BPMdif" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsSum_BPMdifNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetSum_BPMdifNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameSum_BPMdif {
            get {
                return "Sum_BPMdif";
            }
        }
        #endregion Sum_BPMdif Column Definition
        #region Factor Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.Factor".</summary>
        public float Factor {
            get {
                // Ordinal 5. This is an unboxing cast to float, so a value boxed as double is not
                // converted but fails with InvalidCastException. The column must deliver a
                // single-precision value.
                return (float)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                // The float is stored boxed as float, which keeps the getter's exact-type cast
                // valid for values written here.
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.Factor" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsFactorNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetFactorNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameFactor {
            get {
                return "Factor";
            }
        }
        #endregion Factor Column Definition
        #region AthleteName Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.AthleteName".</summary>
        public string AthleteName {
            get {
                // Ordinal 6. A string cast is a reference conversion, so the stored object must be
                // a string.
                return (string)_c1DataRow.GetFieldValueNotNull(6);
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.AthleteName" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsAthleteNameNull() {
            // Use this check rather than comparing the getter's result, since the getter's
            // handling of NULL is left to the underlying row.
            return _c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        #endregion AthleteName Column Definition
        #region WOEventDate Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.WOEventDate".</summary>
        public System.DateTime WOEventDate {
            get {
                // Ordinal 7. The stored value must be a boxed DateTime for the unboxing cast to
                // succeed.
                return (System.DateTime)_c1DataRow.GetFieldValueNotNull(7);
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.WOEventDate" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWOEventDateNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWOEventDateNull() {
            _c1DataRow.SetFieldValueNull(7);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWOEventDate {
            get {
                return "WOEventDate";
            }
        }
        #endregion WOEventDate Column Definition
        #region ExerciseDesc Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.ExerciseDesc".</summary>
        public string ExerciseDesc {
            get {
                // Ordinal 8. The columns from here on are descriptive strings joined into the view
                // alongside the summed figures.
                return (string)_c1DataRow.GetFieldValueNotNull(8);
            }
            set {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.ExerciseDesc" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsExerciseDescNull() {
            return _c1DataRow.IsFieldValueNull(8);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetExerciseDescNull() {
            _c1DataRow.SetFieldValueNull(8);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameExerciseDesc {
            get {
                return "ExerciseDesc";
            }
        }
        #endregion ExerciseDesc Column Definition
        #region EquipmentDesc Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.EquipmentDesc".</summary>
        public string EquipmentDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(9);
            }
            set {
                _c1DataRow.SetFieldValue(9, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.EquipmentDesc" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsEquipmentDescNull() {
            return _c1DataRow.IsFieldValueNull(9);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetEquipmentDescNull() {
            _c1DataRow.SetFieldValueNull(9);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameEquipmentDesc {
            get {
                return "EquipmentDesc";
            }
        }
        #endregion EquipmentDesc Column Definition
        #region UOMDesc Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.UOMDesc".</summary>
        public string UOMDesc {
            get {
                // Ordinal 10.
                return (string)_c1DataRow.GetFieldValueNotNull(10);
            }
            set {
                _c1DataRow.SetFieldValue(10, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.UOMDesc" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsUOMDescNull() {
            return _c1DataRow.IsFieldValueNull(10);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetUOMDescNull() {
            _c1DataRow.SetFieldValueNull(10);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
        #endregion UOMDesc Column Definition
        #region WOPlanTitle Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.WOPlanTitle".</summary>
        public string WOPlanTitle {
            get {
                // Ordinal 11. This view's WOPlanTitle is a separate column from
                // WOEvent_PlanTiming.WOPlanTitle, with its own ordinal there.
                return (string)_c1DataRow.GetFieldValueNotNull(11);
            }
            set {
                _c1DataRow.SetFieldValue(11, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.WOPlanTitle" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWOPlanTitleNull() {
            return _c1DataRow.IsFieldValueNull(11);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWOPlanTitleNull() {
            _c1DataRow.SetFieldValueNull(11);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWOPlanTitle {
            get {
                return "WOPlanTitle";
            }
        }
        #endregion WOPlanTitle Column Definition
        #region EventStatusDesc Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.EventStatusDesc".</summary>
        public string EventStatusDesc {
            get {
                // Ordinal 12.
                return (string)_c1DataRow.GetFieldValueNotNull(12);
            }
            set {
                _c1DataRow.SetFieldValue(12, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.EventStatusDesc" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsEventStatusDescNull() {
            return _c1DataRow.IsFieldValueNull(12);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetEventStatusDescNull() {
            _c1DataRow.SetFieldValueNull(12);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameEventStatusDesc {
            get {
                return "EventStatusDesc";
            }
        }
        #endregion EventStatusDesc Column Definition
        #region Sum_Rest Column Definition
        /// <summary>Wraps access to field value "WOEvent_Graph_Sum_load.Sum_Rest".</summary>
        public int Sum_Rest {
            get {
                // Ordinal 13, the last column. A column added to the view after it needs ordinal
                // 14 and does not shift the others.
                return (int)_c1DataRow.GetFieldValueNotNull(13);
            }
            set {
                _c1DataRow.SetFieldValue(13, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_Graph_Sum_load.Sum_Rest" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsSum_RestNull() {
            return _c1DataRow.IsFieldValueNull(13);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetSum_RestNull() {
            _c1DataRow.SetFieldValueNull(13);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameSum_Rest {
            get {
                return "Sum_Rest";
            }
        }
        #endregion Sum_Rest Column Definition
    } // End class WOEvent_Graph_Sum_loadRow


    /// <summary>Wrapper type for the WOEvent_PlanTiming row view of the ds_WOEvents rowset</summary>
    public class WOEvent_PlanTimingRow {
        #region Row class infrastructure
        C1.Data.C1DataRow _c1DataRow; // the underlying row


        // minimal internal constructor
        internal WOEvent_PlanTimingRow(C1.Data.C1DataRow row) {
            // No rowset check here, unlike Obj. GetWOEvent_Athlete_InfoRow in this file calls the
            // corresponding constructor directly on a parent row the relation has already
            // resolved.
            _c1DataRow = row;
        }
        
        /// <summary>Creates a wrapper object for the editable ds_WOEvents.WOEvent_PlanTiming view row.</summary>
        /// <param name="row">A C1DataRow that presumably contain data for a ds_WOEvents.WOEvent_PlanTiming view row.</param>
        /// <returns>A typed wrapper object for the specified row.</returns>
        public static WOEvent_PlanTimingRow Obj(C1.Data.C1DataRow row) {
            // Returns null for a null row or for a row from any other view. The names must match
            // TableViewName and the ds_WOEvents rowset name exactly.
            return row == null || !row.CheckFullRowsetName("ds_WOEvents", "WOEvent_PlanTiming") ? null : new WOEvent_PlanTimingRow(row);
        }
        

        /// <summary>Returns the underlying C1DataRow for this ds_WOEvents.WOEvent_PlanTiming view row.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }


        #endregion Row class infrastructure
        #region WOEvent_PlanTiming Table View
        /// <summary>Identifies the WOEvent_PlanTiming table view.</summary>
        public static string TableViewName { 
            get {
                return "WOEvent_PlanTiming";
            }
        }
        #endregion WOEvent_PlanTiming Table View
        #region WOplanTimingKey Column Definition
        /// <summary>Wraps access to field value "WOEvent_PlanTiming.WOplanTimingKey".</summary>
        public int WOplanTimingKey {
            get {
                // Ordinal 0. Every index in this class assumes the view's column order, so
                // reordering the view's columns means renumbering the accessors.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_PlanTiming.WOplanTimingKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWOplanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWOplanTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWOplanTimingKey {
            get {
                return "WOplanTimingKey";
            }
        }
        #endregion WOplanTimingKey Column Definition
        #region TestGroupSubjectKey Column Definition
        /// <summary>Wraps access to field value "WOEvent_PlanTiming.TestGroupSubjectKey".</summary>
        public int TestGroupSubjectKey {
            get {
                // Ordinal 1. The value must be exactly an int for the unboxing cast.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_PlanTiming.TestGroupSubjectKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsTestGroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetTestGroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }
        #endregion TestGroupSubjectKey Column Definition
        #region WOPlanTitle Column Definition
        /// <summary>Wraps access to field value "WOEvent_PlanTiming.WOPlanTitle".</summary>
        public string WOPlanTitle {
            get {
                // Ordinal 2.
                return (string)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_PlanTiming.WOPlanTitle" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWOPlanTitleNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWOPlanTitleNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWOPlanTitle {
            get {
                return "WOPlanTitle";
            }
        }
        #endregion WOPlanTitle Column Definition
        #region DayNbr Column Definition
        /// <summary>Wraps access to field value "WOEvent_PlanTiming.DayNbr".</summary>
        public int DayNbr {
            get {
                // Ordinal 3. An int with no range check on either read or write.
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_PlanTiming.DayNbr" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsDayNbrNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetDayNbrNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameDayNbr {
            get {
                return "DayNbr";
            }
        }
        #endregion DayNbr Column Definition
        #region WorkoutTimingDesc Column Definition
        /// <summary>Wraps access to field value "WOEvent_PlanTiming.WorkoutTimingDesc".</summary>
        public string WorkoutTimingDesc {
            get {
                // Ordinal 4.
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_PlanTiming.WorkoutTimingDesc" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWorkoutTimingDescNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWorkoutTimingDescNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWorkoutTimingDesc {
            get {
                return "WorkoutTimingDesc";
            }
        }
        #endregion WorkoutTimingDesc Column Definition
        #region WO Plan Column Definition
        /// <summary>Wraps access to field value "WOEvent_PlanTiming.WO Plan".</summary>
        public string WO_Plan {
            get {
                // Ordinal 5. The column name contains a space, so the property uses an underscore
                // while FieldNameWO_Plan returns the name with the space.
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_PlanTiming.WO Plan" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWO_PlanNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWO_PlanNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWO_Plan {
            get {
                // Keep the space. This string has to equal the real column name, not the property
                // name.
                return "WO Plan";
            }
        }
        #endregion WO Plan Column Definition
        #region WeekDesc Column Definition
        /// <summary>Wraps access to field value "WOEvent_PlanTiming.WeekDesc".</summary>
        public string WeekDesc {
            get {
                // Ordinal 6.
                return (string)_c1DataRow.GetFieldValueNotNull(6);
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_PlanTiming.WeekDesc" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWeekDescNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWeekDescNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWeekDesc {
            get {
                return "WeekDesc";
            }
        }
        #endregion WeekDesc Column Definition
        #region WeekDayDesc Column Definition
        /// <summary>Wraps access to field value "WOEvent_PlanTiming.WeekDayDesc".</summary>
        public string WeekDayDesc {
            get {
                // Ordinal 7, the last column of this view.
                return (string)_c1DataRow.GetFieldValueNotNull(7);
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOEvent_PlanTiming.WeekDayDesc" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWeekDayDescNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWeekDayDescNull() {
            _c1DataRow.SetFieldValueNull(7);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWeekDayDesc {
            get {
                return "WeekDayDesc";
            }
        }
        #endregion WeekDayDesc Column Definition
        #region WOEvent_Athlete_InfoRow member function
        /// <summary>
        /// Retrieves the WOEvent_Athlete_InfoRow that is associated with this rowparent data.
        /// </summary>
        /// <returns>A WOEvent_Athlete_InfoRow wrapper object, or null if the parent row is null</returns>
        public WOEvent_Athlete_InfoRow GetWOEvent_Athlete_InfoRow() {
            // The relation name must match the rowset's relation definition character for
            // character, including the spaces around the dash. A mismatch leaves the related row
            // unfound.
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOEvent_Athlete_Info - WOEvent_PlanTiming");
            // A missing parent gives null rather than an empty wrapper. The wrapper is built
            // directly, without the rowset check that Obj performs.
            return row == null ? null : new WOEvent_Athlete_InfoRow(row);
        }
        #endregion WOEvent_Athlete_InfoRow member function
    } // End class WOEvent_PlanTimingRow
} // End of namespace lanlalin.DataObjects.ds_WOEvents
