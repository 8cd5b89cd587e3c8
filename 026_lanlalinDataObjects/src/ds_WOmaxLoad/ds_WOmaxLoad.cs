namespace lanlalin.DataObjects.ds_WOmaxLoad {
    using System;

    /// <summary>Wrapper type for the MaxloadExercises row view of the ds_WOmaxLoad rowset</summary>
    public class MaxloadExercisesRow {
        #region Row class infrastructure
        /// <summary>
        /// The wrapper holds only this reference. All data lives in the row, so wrappers are cheap
        /// to create and discard per call.
        /// </summary>
        C1.Data.C1DataRow _c1DataRow; // the underlying row


        // minimal internal constructor
        internal MaxloadExercisesRow(C1.Data.C1DataRow row) {
            // Skips the check that Obj performs. Relation methods in this file pass rows already
            // known to belong to this view.
            _c1DataRow = row;
        }
        
        /// <summary>Creates a wrapper object for the editable ds_WOmaxLoad.MaxloadExercises view row.</summary>
        /// <param name="row">A C1DataRow that presumably contain data for a ds_WOmaxLoad.MaxloadExercises view row.</param>
        /// <returns>A typed wrapper object for the specified row.</returns>
        public static MaxloadExercisesRow Obj(C1.Data.C1DataRow row) {
            // Returns null for a null row or for a row outside ds_WOmaxLoad.MaxloadExercises. The
            // strings must match TableViewName and the rowset name exactly.
            return row == null || !row.CheckFullRowsetName("ds_WOmaxLoad", "MaxloadExercises") ? null : new MaxloadExercisesRow(row);
        }
        

        /// <summary>Returns the underlying C1DataRow for this ds_WOmaxLoad.MaxloadExercises view row.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }


        #endregion Row class infrastructure
        #region MaxloadExercises Table View
        /// <summary>Identifies the MaxloadExercises table view.</summary>
        public static string TableViewName { 
            get {
                return "MaxloadExercises";
            }
        }
        #endregion MaxloadExercises Table View
        #region MaxLoadExerKey Column Definition
        /// <summary>Wraps access to field value "MaxloadExercises.MaxLoadExerKey".</summary>
        public int MaxLoadExerKey {
            get {
                // Ordinal 0. The accessors in this class assume this view's column order.
                // Reordering the columns means renumbering them.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxloadExercises.MaxLoadExerKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsMaxLoadExerKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetMaxLoadExerKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameMaxLoadExerKey {
            get {
                return "MaxLoadExerKey";
            }
        }
        #endregion MaxLoadExerKey Column Definition
        #region MaxLoadReadEventKey Column Definition
        /// <summary>Wraps access to field value "MaxloadExercises.MaxLoadReadEventKey".</summary>
        public int MaxLoadReadEventKey {
            get {
                // Ordinal 1. This holds the same key value that links the row to its
                // MaxLoadReadEvents parent through the relation used below. Changing it can leave
                // the parent lookup without a match.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxloadExercises.MaxLoadReadEventKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsMaxLoadReadEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetMaxLoadReadEventKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameMaxLoadReadEventKey {
            get {
                return "MaxLoadReadEventKey";
            }
        }
        #endregion MaxLoadReadEventKey Column Definition
        #region ActiveFlag Column Definition
        /// <summary>Wraps access to field value "MaxloadExercises.ActiveFlag".</summary>
        public bool ActiveFlag {
            get {
                // Ordinal 2. An unboxing cast, so the stored value must be a boxed bool. A numeric
                // 0 or 1 does not convert.
                return (bool)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxloadExercises.ActiveFlag" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsActiveFlagNull() {
            // A NULL flag reads as neither true nor false through this check. Test it first when
            // the column allows NULL.
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        #endregion ActiveFlag Column Definition
        #region MaxLoad Column Definition
        /// <summary>Wraps access to field value "MaxloadExercises.MaxLoad".</summary>
        public int MaxLoad {
            get {
                // Ordinal 3. An int, so fractional loads cannot be stored. The setter takes only
                // whole numbers.
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxloadExercises.MaxLoad" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsMaxLoadNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetMaxLoadNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameMaxLoad {
            get {
                return "MaxLoad";
            }
        }
        #endregion MaxLoad Column Definition
        #region WOPlanExerciseKey Column Definition
        /// <summary>Wraps access to field value "MaxloadExercises.WOPlanExerciseKey".</summary>
        public int WOPlanExerciseKey {
            get {
                // Ordinal 4.
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxloadExercises.WOPlanExerciseKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWOPlanExerciseKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWOPlanExerciseKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWOPlanExerciseKey {
            get {
                return "WOPlanExerciseKey";
            }
        }
        #endregion WOPlanExerciseKey Column Definition
        #region Notes Column Definition
        /// <summary>Wraps access to field value "MaxloadExercises.Notes".</summary>
        public string Notes {
            get {
                // Ordinal 5, the last column.
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxloadExercises.Notes" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        #endregion Notes Column Definition
        #region MaxLoadReadEventsRow member function
        /// <summary>
        /// Retrieves the MaxLoadReadEventsRow that is associated with this rowparent data.
        /// </summary>
        /// <returns>A MaxLoadReadEventsRow wrapper object, or null if the parent row is null</returns>
        public MaxLoadReadEventsRow GetMaxLoadReadEventsRow() {
            // This is the same relation string, read from the child side, that
            // MaxLoadReadEventsRow.GetMaxloadExercisesRows uses from the parent side. Both must be
            // renamed together.
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("MaxLoadReadEvents - MaxloadExercises");
            // Gives null when the parent key has no matching row. The wrapper is built without the
            // rowset check that Obj performs.
            return row == null ? null : new MaxLoadReadEventsRow(row);
        }
        #endregion MaxLoadReadEventsRow member function
    } // End class MaxloadExercisesRow


    /// <summary>Wrapper type for the MaxLoadReadEvents row view of the ds_WOmaxLoad rowset</summary>
    public class MaxLoadReadEventsRow {
        #region Row class infrastructure
        C1.Data.C1DataRow _c1DataRow; // the underlying row


        // minimal internal constructor
        internal MaxLoadReadEventsRow(C1.Data.C1DataRow row) {
            // No rowset check. Parent and child lookups elsewhere in this file call this
            // constructor directly.
            _c1DataRow = row;
        }
        
        /// <summary>Creates a wrapper object for the editable ds_WOmaxLoad.MaxLoadReadEvents view row.</summary>
        /// <param name="row">A C1DataRow that presumably contain data for a ds_WOmaxLoad.MaxLoadReadEvents view row.</param>
        /// <returns>A typed wrapper object for the specified row.</returns>
        public static MaxLoadReadEventsRow Obj(C1.Data.C1DataRow row) {
            // Returns null for a null row or for a row from another view. The strings must match
            // TableViewName and the ds_WOmaxLoad rowset name.
            return row == null || !row.CheckFullRowsetName("ds_WOmaxLoad", "MaxLoadReadEvents") ? null : new MaxLoadReadEventsRow(row);
        }
        

        /// <summary>Returns the underlying C1DataRow for this ds_WOmaxLoad.MaxLoadReadEvents view row.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }


        #endregion Row class infrastructure
        #region MaxLoadReadEvents Table View
        /// <summary>Identifies the MaxLoadReadEvents table view.</summary>
        public static string TableViewName { 
            get {
                return "MaxLoadReadEvents";
            }
        }
        #endregion MaxLoadReadEvents Table View
        #region MaxLoadReadEventKey Column Definition
        /// <summary>Wraps access to field value "MaxLoadReadEvents.MaxLoadReadEventKey".</summary>
        public int MaxLoadReadEventKey {
            get {
                // Ordinal 0. This key is what the three child relations below match on.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxLoadReadEvents.MaxLoadReadEventKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsMaxLoadReadEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetMaxLoadReadEventKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameMaxLoadReadEventKey {
            get {
                return "MaxLoadReadEventKey";
            }
        }
        #endregion MaxLoadReadEventKey Column Definition
        #region TestgroupSubjectKey Column Definition
        /// <summary>Wraps access to field value "MaxLoadReadEvents.TestgroupSubjectKey".</summary>
        public int TestgroupSubjectKey {
            get {
                // Ordinal 1. Note the lower-case g in TestgroupSubjectKey, which differs from the
                // other views. The field name string must keep that spelling.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxLoadReadEvents.TestgroupSubjectKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsTestgroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetTestgroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameTestgroupSubjectKey {
            get {
                // The casing must match the column as defined. Lookups by name may be
                // case-sensitive.
                return "TestgroupSubjectKey";
            }
        }
        #endregion TestgroupSubjectKey Column Definition
        #region ActiveFlag Column Definition
        /// <summary>Wraps access to field value "MaxLoadReadEvents.ActiveFlag".</summary>
        public bool ActiveFlag {
            get {
                // Ordinal 2. The stored value must be exactly a bool for the unboxing cast.
                return (bool)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxLoadReadEvents.ActiveFlag" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        #endregion ActiveFlag Column Definition
        #region ReadingDate Column Definition
        /// <summary>Wraps access to field value "MaxLoadReadEvents.ReadingDate".</summary>
        public System.DateTime ReadingDate {
            get {
                // Ordinal 3. The stored value must be a boxed DateTime.
                return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxLoadReadEvents.ReadingDate" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsReadingDateNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetReadingDateNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameReadingDate {
            get {
                return "ReadingDate";
            }
        }
        #endregion ReadingDate Column Definition
        #region Notes Column Definition
        /// <summary>Wraps access to field value "MaxLoadReadEvents.Notes".</summary>
        public string Notes {
            get {
                // Ordinal 4.
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxLoadReadEvents.Notes" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        #endregion Notes Column Definition
        #region WOPlankey Column Definition
        /// <summary>Wraps access to field value "MaxLoadReadEvents.WOPlankey".</summary>
        public int WOPlankey {
            get {
                // Ordinal 5. The lower-case k in WOPlankey is part of the column name and must
                // stay.
                return (int)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "MaxLoadReadEvents.WOPlankey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsWOPlankeyNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetWOPlankeyNull() {
            _c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameWOPlankey {
            get {
                return "WOPlankey";
            }
        }
        #endregion WOPlankey Column Definition
        #region MaxloadExercisesRow member function
        /// <summary>
        /// Retrieves the MaxloadExercisesRows that are associated with this rowchild data.
        /// </summary>
        /// <returns>An array of MaxloadExercisesRow wrapper objects. Empty when there are no children</returns>
        public MaxloadExercisesRow[] GetMaxloadExercisesRows() {
            // Child rows for the relation, read from the parent side. The method assumes
            // GetChildRows hands back an array, since rows.Length is read directly.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("MaxLoadReadEvents - MaxloadExercises");
            int count = rows.Length;
            // One wrapper per child, in the same order as the row array. For example, three
            // children give an array of length 3 at indexes 0 to 2. No children give an empty
            // array, never null.
            MaxloadExercisesRow[] objcoll = new MaxloadExercisesRow[count];
            for (int i = 0; i < count; i++) {
                // Built directly, without the rowset check that Obj performs, because the relation
                // already limits the rows to this child view.
                objcoll[i] = new MaxloadExercisesRow(rows[i]);
            }
            return objcoll;
        }
        #endregion MaxloadExercisesRow member function
        #region MaxloadExercisesRow rowset relation name
        /// <summary>
        /// Identifies the MaxLoadReadEvents - MaxloadExercises rowset relation
        /// </summary>
        public static string RelationNameMaxLoadReadEvents___MaxloadExercises { 
            get {
                // The three underscores in the property name stand for the " - " in the relation
                // name. The string itself must keep the spaces and the dash.
                return "MaxLoadReadEvents - MaxloadExercises";
            }
        }
        #endregion MaxloadExercisesRow rowset relation name
        #region WOmaxLoad_EquipExerRow member function
        /// <summary>
        /// Retrieves the WOmaxLoad_EquipExerRows that are associated with this rowchild data.
        /// </summary>
        /// <returns>An array of WOmaxLoad_EquipExerRow wrapper objects. Empty when there are no children</returns>
        public WOmaxLoad_EquipExerRow[] GetWOmaxLoad_EquipExerRows() {
            // Same pattern for the equipment and exercise child view. The relation string must
            // match RelationNameMaxLoadReadEvents___WOmaxLoad_EquipExer.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("MaxLoadReadEvents - WOmaxLoad_EquipExer");
            int count = rows.Length;
            // Sized exactly to the child count, so an empty relation yields a zero-length array.
            WOmaxLoad_EquipExerRow[] objcoll = new WOmaxLoad_EquipExerRow[count];
            for (int i = 0; i < count; i++) {
                objcoll[i] = new WOmaxLoad_EquipExerRow(rows[i]);
            }
            return objcoll;
        }
        #endregion WOmaxLoad_EquipExerRow member function
        #region WOmaxLoad_EquipExerRow rowset relation name
        /// <summary>
        /// Identifies the MaxLoadReadEvents - WOmaxLoad_EquipExer rowset relation
        /// </summary>
        public static string RelationNameMaxLoadReadEvents___WOmaxLoad_EquipExer { 
            get {
                return "MaxLoadReadEvents - WOmaxLoad_EquipExer";
            }
        }
        #endregion WOmaxLoad_EquipExerRow rowset relation name
        #region WOmaxLoad_Plan_InfoRow member function
        /// <summary>
        /// Retrieves the WOmaxLoad_Plan_InfoRows that are associated with this rowchild data.
        /// </summary>
        /// <returns>An array of WOmaxLoad_Plan_InfoRow wrapper objects. Empty when there are no children</returns>
        public WOmaxLoad_Plan_InfoRow[] GetWOmaxLoad_Plan_InfoRows() {
            // Same pattern for the plan info child view. The string must match
            // RelationNameMaxLoadReadEvents___WOmaxLoad_Plan_Info.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("MaxLoadReadEvents - WOmaxLoad_Plan_Info");
            int count = rows.Length;
            WOmaxLoad_Plan_InfoRow[] objcoll = new WOmaxLoad_Plan_InfoRow[count];
            for (int i = 0; i < count; i++) {
                objcoll[i] = new WOmaxLoad_Plan_InfoRow(rows[i]);
            }
            return objcoll;
        }
        #endregion WOmaxLoad_Plan_InfoRow member function
        #region WOmaxLoad_Plan_InfoRow rowset relation name
        /// <summary>
        /// Identifies the MaxLoadReadEvents - WOmaxLoad_Plan_Info rowset relation
        /// </summary>
        public static string RelationNameMaxLoadReadEvents___WOmaxLoad_Plan_Info { 
            get {
                return "MaxLoadReadEvents - WOmaxLoad_Plan_Info";
            }
        }
        #endregion WOmaxLoad_Plan_InfoRow rowset relation name
        #region WOmaxLoad_Athlete_InfoRow member function
        /// <summary>
        /// Retrieves the WOmaxLoad_Athlete_InfoRow that is associated with this rowparent data.
        /// </summary>
        /// <returns>A WOmaxLoad_Athlete_InfoRow wrapper object, or null if the parent row is null</returns>
        public WOmaxLoad_Athlete_InfoRow GetWOmaxLoad_Athlete_InfoRow() {
            // Reads upward to the athlete info parent. The relation string matches the one
            // WOmaxLoad_Athlete_InfoRow.GetMaxLoadReadEventsRows uses downward.
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOmaxLoad_Athlete_Info - MaxLoadReadEvents");
            // Null when no parent matches. Callers must check before reading athlete fields.
            return row == null ? null : new WOmaxLoad_Athlete_InfoRow(row);
        }
        #endregion WOmaxLoad_Athlete_InfoRow member function
    } // End class MaxLoadReadEventsRow


    /// <summary>Wrapper type for the WOmaxLoad_Athlete_Info row view of the ds_WOmaxLoad rowset</summary>
    public class WOmaxLoad_Athlete_InfoRow {
        #region Row class infrastructure
        C1.Data.C1DataRow _c1DataRow; // the underlying row


        // minimal internal constructor
        internal WOmaxLoad_Athlete_InfoRow(C1.Data.C1DataRow row) {
            // No rowset check. GetWOmaxLoad_Athlete_InfoRow in MaxLoadReadEventsRow builds
            // wrappers through this constructor.
            _c1DataRow = row;
        }
        
        /// <summary>Creates a wrapper object for the editable ds_WOmaxLoad.WOmaxLoad_Athlete_Info view row.</summary>
        /// <param name="row">A C1DataRow that presumably contain data for a ds_WOmaxLoad.WOmaxLoad_Athlete_Info view row.</param>
        /// <returns>A typed wrapper object for the specified row.</returns>
        public static WOmaxLoad_Athlete_InfoRow Obj(C1.Data.C1DataRow row) {
            // Returns null for a null row or for a row from another view. The names must match
            // TableViewName and the ds_WOmaxLoad rowset name.
            return row == null || !row.CheckFullRowsetName("ds_WOmaxLoad", "WOmaxLoad_Athlete_Info") ? null : new WOmaxLoad_Athlete_InfoRow(row);
        }
        

        /// <summary>Returns the underlying C1DataRow for this ds_WOmaxLoad.WOmaxLoad_Athlete_Info view row.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }


        #endregion Row class infrastructure
        #region WOmaxLoad_Athlete_Info Table View
        /// <summary>Identifies the WOmaxLoad_Athlete_Info table view.</summary>
        public static string TableViewName { 
            get {
                return "WOmaxLoad_Athlete_Info";
            }
        }
        #endregion WOmaxLoad_Athlete_Info Table View
        #region TestGroupSubjectKey Column Definition
        /// <summary>Wraps access to field value "WOmaxLoad_Athlete_Info.TestGroupSubjectKey".</summary>
        public int TestGroupSubjectKey {
            get {
                // Ordinal 0. This key ties the row to its read events through the relation below.
                // The accessors assume this view's column order.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOmaxLoad_Athlete_Info.TestGroupSubjectKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsTestGroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetTestGroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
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
        #region AthleteName Column Definition
        /// <summary>Wraps access to field value "WOmaxLoad_Athlete_Info.AthleteName".</summary>
        public string AthleteName {
            get {
                // Ordinal 1.
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOmaxLoad_Athlete_Info.AthleteName" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(1);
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
        #region TestGroupName Column Definition
        /// <summary>Wraps access to field value "WOmaxLoad_Athlete_Info.TestGroupName".</summary>
        public string TestGroupName {
            get {
                // Ordinal 2.
                return (string)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOmaxLoad_Athlete_Info.TestGroupName" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsTestGroupNameNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetTestGroupNameNull() {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameTestGroupName {
            get {
                return "TestGroupName";
            }
        }
        #endregion TestGroupName Column Definition
        #region Group Start Date Column Definition
        /// <summary>Wraps access to field value "WOmaxLoad_Athlete_Info.Group Start Date".</summary>
        public System.DateTime Group_Start_Date {
            get {
                // Ordinal 3. The column name has spaces, so the property uses underscores. The
                // stored value must be a boxed DateTime.
                return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOmaxLoad_Athlete_Info.Group Start Date" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsGroup_Start_DateNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetGroup_Start_DateNull() {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameGroup_Start_Date {
            get {
                // Keep the spaces. This must equal the real column name, not the property name.
                return "Group Start Date";
            }
        }
        #endregion Group Start Date Column Definition
        #region StudyName Column Definition
        /// <summary>Wraps access to field value "WOmaxLoad_Athlete_Info.StudyName".</summary>
        public string StudyName {
            get {
                // Ordinal 4.
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOmaxLoad_Athlete_Info.StudyName" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsStudyNameNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetStudyNameNull() {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameStudyName {
            get {
                return "StudyName";
            }
        }
        #endregion StudyName Column Definition
        #region UOMDesc Column Definition
        /// <summary>Wraps access to field value "WOmaxLoad_Athlete_Info.UOMDesc".</summary>
        public string UOMDesc {
            get {
                // Ordinal 5.
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOmaxLoad_Athlete_Info.UOMDesc" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsUOMDescNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetUOMDescNull() {
            _c1DataRow.SetFieldValueNull(5);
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
        #region AthleteKey Column Definition
        /// <summary>Wraps access to field value "WOmaxLoad_Athlete_Info.AthleteKey".</summary>
        public int AthleteKey {
            get {
                // Ordinal 6, the last column. The value must be exactly an int.
                return (int)_c1DataRow.GetFieldValueNotNull(6);
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        /// <summary>
        /// Returns whether the "WOmaxLoad_Athlete_Info.AthleteKey" value is NULL in the underlying field (without transforming NULL to the null value for the type).
        /// </summary>
        public bool IsAthleteKeyNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
        
        /// <summary>
        /// (Optional, for advanced developers) Follows DBNull semantics to remove any local Null value or to force storage of a Null value without transformation.
        /// </summary>
        public void SetAthleteKeyNull() {
            _c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>
        /// (For advanced developers) Returns the field name of this column.
        /// </summary>
        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }
        #endregion AthleteKey Column Definition
        #region MaxLoadReadEventsRow member function
        /// <summary>
        /// Retrieves the MaxLoadReadEventsRows that are associated with this rowchild data.
        /// </summary>
        /// <returns>An array of MaxLoadReadEventsRow wrapper objects. Empty when there are no children</returns>
        public MaxLoadReadEventsRow[] GetMaxLoadReadEventsRows() {
            // Child read events of this athlete row. The string must match the relation used by
            // MaxLoadReadEventsRow.GetWOmaxLoad_Athlete_InfoRow.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOmaxLoad_Athlete_Info - MaxLoadReadEvents");
            int count = rows.Length;
            // Zero children give a zero-length array, so callers can loop without a null check.
            MaxLoadReadEventsRow[] objcoll = new MaxLoadReadEventsRow[count];
            for (int i = 0; i < count; i++) {
                // Each child is wrapped without the rowset check, in the order the row array
                // gives.
                objcoll[i] = new MaxLoadReadEventsRow(rows[i]);
            }
            return objcoll;
        }
        #endregion MaxLoadReadEventsRow member function
        #region MaxLoadReadEventsRow rowset relation name
        /// <summary>
        /// Identifies the WOmaxLoad_Athlete_Info - MaxLoadReadEvents rowset relation
        /// </summary>
        public static string RelationNameWOmaxLoad_Athlete_Info___MaxLoadReadEvents { 
            get {
                return "WOmaxLoad_Athlete_Info - MaxLoadReadEvents";
            }
        }
        #endregion MaxLoadReadEventsRow rowset relation name
        #region WOmaxLoad_PlanRow member function
        /// <summary>
        /// Retrieves the WOmaxLoad_PlanRows that are associated with this rowchild data.
        /// </summary>
        /// <returns>An array of WOmaxLoad_PlanRow wrapper objects. Empty when there are no children</returns>
        public WOmaxLoad_PlanRow[] GetWOmaxLoad_PlanRows() {
            // Same pattern for the plan child view. The string must match
            // RelationNameWOmaxLoad_Athlete_Info___WOmaxLoad_Plan.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOmaxLoad_Athlete_Info - WOmaxLoad_Plan");
            int count = rows.Length;
            // Sized to the child count. For example, two plans give indexes 0 and 1.
            WOmaxLoad_PlanRow[] objcoll = new WOmaxLoad_PlanRow[count];
            for (int i = 0; i < count; i++) {
                objcoll[i] = new WOmaxLoad_PlanRow(rows[i]);
            }
            return objcoll;
        }
        #endregion WOmaxLoad_PlanRow member function
        #region WOmaxLoad_PlanRow rowset relation name
        /// <summary>
        /// Identifies the WOmaxLoad_Athlete_Info - WOmaxLoad_Plan rowset relation
        /// </summary>
        public static string RelationNameWOmaxLoad_Athlete_Info___WOmaxLoad_Plan { 
            get {
                return "WOmaxLoad_Athlete_Info - WOmaxLoad_Plan";
            }
        }
        #endregion WOmaxLoad_PlanRow rowset relation name
    } // End class WOmaxLoad_Athlete_InfoRow
} // End of namespace lanlalin.DataObjects.ds_WOmaxLoad
