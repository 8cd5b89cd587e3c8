/*
 * Wraps rows of a C1.Data row set in typed classes, one per table: WOEvents, WOEventSets,
 * WOmaxLoad_Athlete_Info, WOmaxLoad_EquipExer, WOMaxload_graph and WOmaxLoad_Plan. Each wrapper
 * holds one C1DataRow and reads and writes its columns by fixed ordinal index, casting values to
 * int, string or DateTime, with paired Is…Null and Set…Null methods for empty columns. Static
 * TableName, FieldName… and RelationName… properties expose the names each wrapper is tied to. Obj
 * is the checked entry point and rejects a null row or one from another table, while navigation
 * methods follow named parent and child relations and wrap the results directly through the
 * internal constructors. No wrapper keeps its own copy of the data, so every setter writes
 * straight into the shared underlying row.
 */
using System;
namespace lanlalin.DataObjects {
    /// <summary>
    /// Typed view over one WOEvents row. It keeps no column data of its own, so two wrappers over
    /// the same C1DataRow see each other's writes at once. Columns sit at ordinals 0 to 7 in the
    /// order the properties appear, and the methods at the end reach two parent rows and three sets
    /// of child rows.
    /// </summary>
    public class WOEventsRow {
        /// <summary>
        /// The wrapped row, set at construction and never reassigned. Every column accessor
        /// dereferences it, so a wrapper built with a null row through the internal constructor
        /// fails with NullReferenceException on first use rather than at creation.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal and unchecked: navigation methods call constructors like this one with rows
        /// they have already fetched by relation, skipping the table-name test that Obj performs.
        /// Code outside the assembly can only create a wrapper through Obj.
        /// </summary>
        internal WOEventsRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Checked factory that returns null instead of throwing when the row is null or when the
        /// rowset check against WOEvents fails, so callers must test the result before use.
        /// </summary>
        public static WOEventsRow Obj(C1.Data.C1DataRow row) {
            // The || short-circuits, so CheckFullRowsetName is never called on a null row;
            // swapping the two operands would turn a null argument into a NullReferenceException.
            if (((row == null) 
                        || (row.CheckFullRowsetName(@"", "WOEvents") == false))) {
                return null;
            }
            else {
                return new WOEventsRow(row);
            }
        }

        /// <summary>
        /// Exposes the wrapped row for library calls the typed class does not cover; changes made
        /// through it are the same changes the typed properties read back.
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        /// <summary>
        /// Static, so the name is available without a row; it is the same literal that Obj checks
        /// against, so renaming the table means changing both.
        /// </summary>
        public static string TableName {
            get {
                return "WOEvents";
            }
        }

        /// <summary>
        /// Column 0. The getter unboxes the fetched object straight to int, so the stored value
        /// must be a boxed Int32 exactly; a boxed Int64 or Int16 would throw InvalidCastException.
        /// The getter has no null path of its own, so call IsWOEventKeyNull first when the column
        /// may be empty.
        /// </summary>
        public int WOEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            // SetFieldValue receives the int boxed as an object; the wrapper adds no validation,
            // so any int, including zero or a negative value, is written as given.
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Checks the null state at ordinal 0 without fetching the value; test this before reading
        /// WOEventKey when the column may be empty.
        /// </summary>
        public bool IsWOEventKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(0));
        }

        /// <summary>
        /// The only way here to clear the column, because the int setter cannot take null.
        /// </summary>
        public void SetWOEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Column names are kept as static strings next to the ordinals. The index passed to
        /// GetFieldValueNotNull and this name must describe the same column, so reordering the
        /// table's columns means updating every index in the class, not only the names.
        /// </summary>
        public static string FieldNameWOEventKey {
            get {
                return "WOEventKey";
            }
        }

        public int TestGroupSubjectKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsTestGroupSubjectKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(1));
        }

        public void SetTestGroupSubjectKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }

        /// <summary>
        /// Column 2, read as DateTime. DateTime is a value type, so the same unboxing rule as the
        /// int columns applies, and an empty column must be detected with IsWOEventDateNull before
        /// reading.
        /// </summary>
        public System.DateTime WOEventDate {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsWOEventDateNull() {
            return (this._c1DataRow.IsFieldValueNull(2));
        }

        public void SetWOEventDateNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameWOEventDate {
            get {
                return "WOEventDate";
            }
        }

        public int WOPlanTimingKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsWOPlanTimingKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(3));
        }

        public void SetWOPlanTimingKeyNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameWOPlanTimingKey {
            get {
                return "WOPlanTimingKey";
            }
        }

        /// <summary>
        /// Column 4 is a second DateTime, separate from WOEventDate at column 2; the wrapper never
        /// combines or compares the two, so any link between them is left to callers.
        /// </summary>
        public System.DateTime WOEventTime {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsWOEventTimeNull() {
            return (this._c1DataRow.IsFieldValueNull(4));
        }

        public void SetWOEventTimeNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameWOEventTime {
            get {
                return "WOEventTime";
            }
        }

        /// <summary>
        /// Column 5 is a plain int with no unit or range applied by the code; the value is stored
        /// and returned unchanged.
        /// </summary>
        public int WOEventDuration {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsWOEventDurationNull() {
            return (this._c1DataRow.IsFieldValueNull(5));
        }

        public void SetWOEventDurationNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameWOEventDuration {
            get {
                return "WOEventDuration";
            }
        }

        public int EventStatusKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsEventStatusKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(6));
        }

        public void SetEventStatusKeyNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameEventStatusKey {
            get {
                return "EventStatusKey";
            }
        }

        /// <summary>
        /// Column 7, read with a reference cast to string rather than an unboxing. The cast itself
        /// passes a null reference through, but a non-string object in the column throws
        /// InvalidCastException.
        /// </summary>
        public string Notes {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsNotesNull() {
            return (this._c1DataRow.IsFieldValueNull(7));
        }

        public void SetNotesNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }

        /// <summary>
        /// Follows the relation with the parent table named first and WOEvents second. The C1
        /// library resolves the parent, and when no parent row is found the method returns null
        /// rather than an empty wrapper.
        /// </summary>
        public WOEvent_Athlete_InfoRow GetWOEvent_Athlete_InfoRow() {
            // WOEvents stands second in this name because it is the child end; in the child-row
            // getters below it stands first.
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("WOEvent_Athlete_Info - WOEvents");
            if ((row == null)) {
                return null;
            }
            else {
                return new WOEvent_Athlete_InfoRow(row);
            }
        }

        /// <summary>
        /// Wraps each child row from the named relation in a WOEvent_PlanExerciseRow, keeping the
        /// order the library returns. The array is new on each call, so editing the array itself
        /// affects no rows, while edits made through the wrappers do.
        /// </summary>
        public WOEvent_PlanExerciseRow[] GetWOEvent_PlanExerciseRows() {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("WOEvents - WOEvent_PlanExercise");
            // count sizes the typed array exactly, so zero child rows yields an empty array, never
            // null, and callers can loop over the result without a null test.
            System.Int32 count = rows.Length;
            WOEvent_PlanExerciseRow[] typedRows = new WOEvent_PlanExerciseRow[((System.Int32)(count))];
            // Index i of the result always wraps index i of rows; for example, three child rows
            // give typedRows[0..2] built from rows[0..2], each through the internal constructor,
            // so no table-name check runs on them.
            for (System.Int32 i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new WOEvent_PlanExerciseRow(rows[i]);
            }
            return typedRows;
        }

        /// <summary>
        /// Public copy of the relation name used just above, for callers working with the raw row.
        /// The getter repeats the literal instead of reading this property, so the two must change
        /// together.
        /// </summary>
        public static string RelationNameWOEvents___WOEvent_PlanExercise {
            get {
                return "WOEvents - WOEvent_PlanExercise";
            }
        }

        /// <summary>
        /// Same copy-and-wrap pattern as GetWOEvent_PlanExerciseRows, over the relation to
        /// WOevent_PlanInfo; the lower-case e in WOevent is kept as written in both the type name
        /// and the relation name.
        /// </summary>
        public WOevent_PlanInfoRow[] GetWOevent_PlanInfoRows() {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("WOEvents - WOevent_PlanInfo");
            System.Int32 count = rows.Length;
            WOevent_PlanInfoRow[] typedRows = new WOevent_PlanInfoRow[((System.Int32)(count))];
            for (System.Int32 i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new WOevent_PlanInfoRow(rows[i]);
            }
            return typedRows;
        }

        public static string RelationNameWOEvents___WOevent_PlanInfo {
            get {
                return "WOEvents - WOevent_PlanInfo";
            }
        }

        /// <summary>
        /// Third child relation, from WOEvents to WOEventExercises. WOEventSetsRow below names
        /// WOEventExercises as its own parent, so set rows hang one level below these exercise
        /// rows.
        /// </summary>
        public WOEventExercisesRow[] GetWOEventExercisesRows() {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("WOEvents - WOEventExercises");
            System.Int32 count = rows.Length;
            WOEventExercisesRow[] typedRows = new WOEventExercisesRow[((System.Int32)(count))];
            for (System.Int32 i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new WOEventExercisesRow(rows[i]);
            }
            return typedRows;
        }

        public static string RelationNameWOEvents___WOEventExercises {
            get {
                return "WOEvents - WOEventExercises";
            }
        }

        /// <summary>
        /// Second parent lookup, through the relation 'WOplanTiming - WOEvents'. Like the first, it
        /// returns null when no parent is found, so one parent of a WOEvents row can be present
        /// while the other is absent.
        /// </summary>
        public WOplanTimingRow GetWOplanTimingRow() {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("WOplanTiming - WOEvents");
            if ((row == null)) {
                return null;
            }
            else {
                return new WOplanTimingRow(row);
            }
        }
    }
    
    /// <summary>
    /// Typed view over one WOEventSets row: eight columns at ordinals 0 to 7, all int. It exposes
    /// no child relations and two parents, WOEventExercises and WOplanSets.
    /// </summary>
    public class WOEventSetsRow {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOEventSetsRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Same checked factory as WOEventsRow.Obj, tested against WOEventSets instead. Each class
        /// checks only its own table name, so a row has to be wrapped by the class that matches its
        /// table.
        /// </summary>
        public static WOEventSetsRow Obj(C1.Data.C1DataRow row) {
            if (((row == null) 
                        || (row.CheckFullRowsetName(@"", "WOEventSets") == false))) {
                return null;
            }
            else {
                return new WOEventSetsRow(row);
            }
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "WOEventSets";
            }
        }

        /// <summary>
        /// Column 0, unboxed to int. Every column in this class is an int, so every getter carries
        /// the same rule that the stored object must be a boxed Int32.
        /// </summary>
        public int WOEventSetKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsWOEventSetKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(0));
        }

        public void SetWOEventSetKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameWOEventSetKey {
            get {
                return "WOEventSetKey";
            }
        }

        public int WOEventExerciseKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsWOEventExerciseKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(1));
        }

        public void SetWOEventExerciseKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameWOEventExerciseKey {
            get {
                return "WOEventExerciseKey";
            }
        }

        public int WOplanSetKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsWOplanSetKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(2));
        }

        public void SetWOplanSetKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameWOplanSetKey {
            get {
                return "WOplanSetKey";
            }
        }

        /// <summary>
        /// Columns 3 to 5 are stored and returned unchanged; the wrapper applies no range check, so
        /// zero or negative values go straight into the row.
        /// </summary>
        public int ActualLoad {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsActualLoadNull() {
            return (this._c1DataRow.IsFieldValueNull(3));
        }

        public void SetActualLoadNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameActualLoad {
            get {
                return "ActualLoad";
            }
        }

        public int ActualReps {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsActualRepsNull() {
            return (this._c1DataRow.IsFieldValueNull(4));
        }

        public void SetActualRepsNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameActualReps {
            get {
                return "ActualReps";
            }
        }

        public int ActualRest {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsActualRestNull() {
            return (this._c1DataRow.IsFieldValueNull(5));
        }

        public void SetActualRestNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameActualRest {
            get {
                return "ActualRest";
            }
        }

        /// <summary>
        /// StartBPM and EndBPM, columns 6 and 7, are independent: nothing here requires both to be
        /// set together or orders one after the other, and either can be cleared alone with its
        /// Set…Null method.
        /// </summary>
        public int StartBPM {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsStartBPMNull() {
            return (this._c1DataRow.IsFieldValueNull(6));
        }

        public void SetStartBPMNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameStartBPM {
            get {
                return "StartBPM";
            }
        }

        public int EndBPM {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsEndBPMNull() {
            return (this._c1DataRow.IsFieldValueNull(7));
        }

        public void SetEndBPMNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameEndBPM {
            get {
                return "EndBPM";
            }
        }

        /// <summary>
        /// Reaches the parent exercise row through 'WOEventExercises - WOEventSets'. Together with
        /// WOEventsRow.GetWOEventExercisesRows this gives the path WOEvents to WOEventExercises to
        /// WOEventSets.
        /// </summary>
        public WOEventExercisesRow GetWOEventExercisesRow() {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("WOEventExercises - WOEventSets");
            if ((row == null)) {
                return null;
            }
            else {
                return new WOEventExercisesRow(row);
            }
        }

        /// <summary>
        /// Second parent, through 'WOplanSets - WOEventSets'. The method never reads WOplanSetKey
        /// itself; the relation lookup alone decides whether a wrapper or null comes back.
        /// </summary>
        public WOplanSetsRow GetWOplanSetsRow() {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("WOplanSets - WOEventSets");
            if ((row == null)) {
                return null;
            }
            else {
                return new WOplanSetsRow(row);
            }
        }
    }
    
    /// <summary>
    /// Typed view over one WOmaxLoad_Athlete_Info row: seven columns mixing int, string and
    /// DateTime, plus three child relations. WOmaxLoad_PlanRow below walks back up to this table
    /// with the same relation string that GetWOmaxLoad_PlanRows uses to walk down.
    /// </summary>
    public class WOmaxLoad_Athlete_InfoRow {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOmaxLoad_Athlete_InfoRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Checked factory for this table; like the other Obj methods it returns null for a null
        /// row or one whose rowset check fails.
        /// </summary>
        public static WOmaxLoad_Athlete_InfoRow Obj(C1.Data.C1DataRow row) {
            if (((row == null) 
                        || (row.CheckFullRowsetName(@"", "WOmaxLoad_Athlete_Info") == false))) {
                return null;
            }
            else {
                return new WOmaxLoad_Athlete_InfoRow(row);
            }
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "WOmaxLoad_Athlete_Info";
            }
        }

        /// <summary>
        /// Column 0 here, while WOEventsRow keeps a field of the same name at column 1. Ordinals
        /// belong to each table, so an index cannot be copied between classes even when the names
        /// match.
        /// </summary>
        public int TestGroupSubjectKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsTestGroupSubjectKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(0));
        }

        public void SetTestGroupSubjectKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }

        /// <summary>
        /// Text columns use a reference cast: a non-string object throws InvalidCastException, and
        /// the getter's handling of an empty column rests on GetFieldValueNotNull, so test
        /// IsAthleteNameNull first.
        /// </summary>
        public string AthleteName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsAthleteNameNull() {
            return (this._c1DataRow.IsFieldValueNull(1));
        }

        public void SetAthleteNameNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }

        public string TestGroupName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsTestGroupNameNull() {
            return (this._c1DataRow.IsFieldValueNull(2));
        }

        public void SetTestGroupNameNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameTestGroupName {
            get {
                return "TestGroupName";
            }
        }

        /// <summary>
        /// Column 3, a DateTime. The property uses underscores but the column name below contains
        /// spaces, so code that needs the column name has to take it from
        /// FieldNameGroup_Start_Date, not from the property name.
        /// </summary>
        public System.DateTime Group_Start_Date {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsGroup_Start_DateNull() {
            return (this._c1DataRow.IsFieldValueNull(3));
        }

        public void SetGroup_Start_DateNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameGroup_Start_Date {
            get {
                return "Group Start Date";
            }
        }

        public string StudyName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsStudyNameNull() {
            return (this._c1DataRow.IsFieldValueNull(4));
        }

        public void SetStudyNameNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameStudyName {
            get {
                return "StudyName";
            }
        }

        public string UOMDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsUOMDescNull() {
            return (this._c1DataRow.IsFieldValueNull(5));
        }

        public void SetUOMDescNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }

        public int AthleteKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsAthleteKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(6));
        }

        public void SetAthleteKeyNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameAthleteKey {
            get {
                return "AthleteKey";
            }
        }

        /// <summary>
        /// Copy-and-wrap over the relation to MaxLoadReadEvents. WOmaxLoad_EquipExerRow below
        /// reaches MaxLoadReadEvents as its parent, so the relations form a chain from athlete-info
        /// rows through read events down to equipment-exercise rows.
        /// </summary>
        public MaxLoadReadEventsRow[] GetMaxLoadReadEventsRows() {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("WOmaxLoad_Athlete_Info - MaxLoadReadEvents");
            System.Int32 count = rows.Length;
            MaxLoadReadEventsRow[] typedRows = new MaxLoadReadEventsRow[((System.Int32)(count))];
            for (System.Int32 i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new MaxLoadReadEventsRow(rows[i]);
            }
            return typedRows;
        }

        public static string RelationNameWOmaxLoad_Athlete_Info___MaxLoadReadEvents {
            get {
                return "WOmaxLoad_Athlete_Info - MaxLoadReadEvents";
            }
        }

        /// <summary>
        /// Children in WOmaxLoad_Plan. This relation string is the same one
        /// WOmaxLoad_PlanRow.GetWOmaxLoad_Athlete_InfoRow uses to walk back up, so the two literals
        /// have to change together.
        /// </summary>
        public WOmaxLoad_PlanRow[] GetWOmaxLoad_PlanRows() {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("WOmaxLoad_Athlete_Info - WOmaxLoad_Plan");
            System.Int32 count = rows.Length;
            WOmaxLoad_PlanRow[] typedRows = new WOmaxLoad_PlanRow[((System.Int32)(count))];
            for (System.Int32 i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new WOmaxLoad_PlanRow(rows[i]);
            }
            return typedRows;
        }

        public static string RelationNameWOmaxLoad_Athlete_Info___WOmaxLoad_Plan {
            get {
                return "WOmaxLoad_Athlete_Info - WOmaxLoad_Plan";
            }
        }

        /// <summary>
        /// Third child relation, to WOmaxLoad_UOM; an athlete-info row with no such children gets a
        /// zero-length array.
        /// </summary>
        public WOmaxLoad_UOMRow[] GetWOmaxLoad_UOMRows() {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("WOmaxLoad_Athlete_Info - WOmaxLoad_UOM");
            System.Int32 count = rows.Length;
            WOmaxLoad_UOMRow[] typedRows = new WOmaxLoad_UOMRow[((System.Int32)(count))];
            for (System.Int32 i = 0; (i < count); i = (i + 1)) {
                typedRows[i] = new WOmaxLoad_UOMRow(rows[i]);
            }
            return typedRows;
        }

        public static string RelationNameWOmaxLoad_Athlete_Info___WOmaxLoad_UOM {
            get {
                return "WOmaxLoad_Athlete_Info - WOmaxLoad_UOM";
            }
        }
    }
    
    /// <summary>
    /// Typed view over one WOmaxLoad_EquipExer row: three int columns and one string column, with a
    /// single parent relation and no child relations.
    /// </summary>
    public class WOmaxLoad_EquipExerRow {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOmaxLoad_EquipExerRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Checked factory; like the others it checks only that the row is present and passes the
        /// rowset check, never any column values.
        /// </summary>
        public static WOmaxLoad_EquipExerRow Obj(C1.Data.C1DataRow row) {
            if (((row == null) 
                        || (row.CheckFullRowsetName(@"", "WOmaxLoad_EquipExer") == false))) {
                return null;
            }
            else {
                return new WOmaxLoad_EquipExerRow(row);
            }
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "WOmaxLoad_EquipExer";
            }
        }

        public int WOPlanExerciseKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsWOPlanExerciseKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(0));
        }

        public void SetWOPlanExerciseKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameWOPlanExerciseKey {
            get {
                return "WOPlanExerciseKey";
            }
        }

        /// <summary>
        /// Column 1 here, while WOMaxload_graphRow keeps a field of the same name at column 10,
        /// another case where equal names have different ordinals.
        /// </summary>
        public int WOPlankey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsWOPlankeyNull() {
            return (this._c1DataRow.IsFieldValueNull(1));
        }

        public void SetWOPlankeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameWOPlankey {
            get {
                return "WOPlankey";
            }
        }

        public int MaxLoadReadEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsMaxLoadReadEventKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(2));
        }

        public void SetMaxLoadReadEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameMaxLoadReadEventKey {
            get {
                return "MaxLoadReadEventKey";
            }
        }

        /// <summary>
        /// Column 3. As with Group_Start_Date, the column name contains a space where the property
        /// name has an underscore.
        /// </summary>
        public string Equipment_Exercise {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsEquipment_ExerciseNull() {
            return (this._c1DataRow.IsFieldValueNull(3));
        }

        public void SetEquipment_ExerciseNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameEquipment_Exercise {
            get {
                return "Equipment Exercise";
            }
        }

        /// <summary>
        /// Reaches the parent through 'MaxLoadReadEvents - WOmaxLoad_EquipExer' and wraps it with
        /// the internal constructor; the result is null when the relation finds no parent.
        /// </summary>
        public MaxLoadReadEventsRow GetMaxLoadReadEventsRow() {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("MaxLoadReadEvents - WOmaxLoad_EquipExer");
            if ((row == null)) {
                return null;
            }
            else {
                return new MaxLoadReadEventsRow(row);
            }
        }
    }
    
    /// <summary>
    /// Typed view over one WOMaxload_graph row with twelve columns at ordinals 0 to 11. It is the
    /// only class here with no navigation methods, just column access.
    /// </summary>
    public class WOMaxload_graphRow {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOMaxload_graphRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Checked factory against WOMaxload_graph; the mixed capitalisation is carried into the
        /// literal as it stands.
        /// </summary>
        public static WOMaxload_graphRow Obj(C1.Data.C1DataRow row) {
            if (((row == null) 
                        || (row.CheckFullRowsetName(@"", "WOMaxload_graph") == false))) {
                return null;
            }
            else {
                return new WOMaxload_graphRow(row);
            }
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "WOMaxload_graph";
            }
        }

        /// <summary>
        /// Column 0 holds text here, unlike the other five tables, whose first column is an int.
        /// Code that treats column 0 as an int on this table would hit an InvalidCastException from
        /// the unboxing.
        /// </summary>
        public string AthleteName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsAthleteNameNull() {
            return (this._c1DataRow.IsFieldValueNull(0));
        }

        public void SetAthleteNameNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }

        public string EquipmentDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsEquipmentDescNull() {
            return (this._c1DataRow.IsFieldValueNull(1));
        }

        public void SetEquipmentDescNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameEquipmentDesc {
            get {
                return "EquipmentDesc";
            }
        }

        public string ExerciseDesc {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsExerciseDescNull() {
            return (this._c1DataRow.IsFieldValueNull(2));
        }

        public void SetExerciseDescNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameExerciseDesc {
            get {
                return "ExerciseDesc";
            }
        }

        /// <summary>
        /// Column 3, a DateTime stored on the same row as MaxLoad at column 4; the wrapper applies
        /// no ordering or grouping across rows.
        /// </summary>
        public System.DateTime ReadingDate {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsReadingDateNull() {
            return (this._c1DataRow.IsFieldValueNull(3));
        }

        public void SetReadingDateNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameReadingDate {
            get {
                return "ReadingDate";
            }
        }

        public int MaxLoad {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsMaxLoadNull() {
            return (this._c1DataRow.IsFieldValueNull(4));
        }

        public void SetMaxLoadNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameMaxLoad {
            get {
                return "MaxLoad";
            }
        }

        /// <summary>
        /// Spelled TestgroupSubjectKey with a lower-case g, unlike TestGroupSubjectKey in the other
        /// classes; the property and the field-name string both use this spelling as it stands.
        /// </summary>
        public int TestgroupSubjectKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsTestgroupSubjectKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(5));
        }

        public void SetTestgroupSubjectKeyNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameTestgroupSubjectKey {
            get {
                return "TestgroupSubjectKey";
            }
        }

        public int EquipmentExcerciseKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsEquipmentExcerciseKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(6));
        }

        public void SetEquipmentExcerciseKeyNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameEquipmentExcerciseKey {
            get {
                return "EquipmentExcerciseKey";
            }
        }

        public int WOPlanExerciseKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsWOPlanExerciseKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(7));
        }

        public void SetWOPlanExerciseKeyNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameWOPlanExerciseKey {
            get {
                return "WOPlanExerciseKey";
            }
        }

        public int MaxLoadExerKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }

        public bool IsMaxLoadExerKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(8));
        }

        public void SetMaxLoadExerKeyNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }

        public static string FieldNameMaxLoadExerKey {
            get {
                return "MaxLoadExerKey";
            }
        }

        public int WOplanTimingKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }

        public bool IsWOplanTimingKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(9));
        }

        public void SetWOplanTimingKeyNull() {
            this._c1DataRow.SetFieldValueNull(9);
        }

        public static string FieldNameWOplanTimingKey {
            get {
                return "WOplanTimingKey";
            }
        }

        /// <summary>
        /// Columns 10 and 11 repeat names that WOmaxLoad_EquipExerRow keeps at columns 1 and 2.
        /// Ordinals differ by table, so code moving values between the two has to use each class's
        /// own properties.
        /// </summary>
        public int WOPlankey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(10)));
            }
            set {
                this._c1DataRow.SetFieldValue(10, value);
            }
        }

        public bool IsWOPlankeyNull() {
            return (this._c1DataRow.IsFieldValueNull(10));
        }

        public void SetWOPlankeyNull() {
            this._c1DataRow.SetFieldValueNull(10);
        }

        public static string FieldNameWOPlankey {
            get {
                return "WOPlankey";
            }
        }

        public int MaxLoadReadEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(11)));
            }
            set {
                this._c1DataRow.SetFieldValue(11, value);
            }
        }

        public bool IsMaxLoadReadEventKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(11));
        }

        public void SetMaxLoadReadEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(11);
        }

        public static string FieldNameMaxLoadReadEventKey {
            get {
                return "MaxLoadReadEventKey";
            }
        }
    }
    
    /// <summary>
    /// Typed view over one WOmaxLoad_Plan row: three columns and a single parent, the athlete-info
    /// row it sits under.
    /// </summary>
    public class WOmaxLoad_PlanRow {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOmaxLoad_PlanRow(C1.Data.C1DataRow row) {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Checked factory against WOmaxLoad_Plan, returning null for a null row or one whose
        /// rowset check fails.
        /// </summary>
        public static WOmaxLoad_PlanRow Obj(C1.Data.C1DataRow row) {
            if (((row == null) 
                        || (row.CheckFullRowsetName(@"", "WOmaxLoad_Plan") == false))) {
                return null;
            }
            else {
                return new WOmaxLoad_PlanRow(row);
            }
        }

        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }

        public static string TableName {
            get {
                return "WOmaxLoad_Plan";
            }
        }

        /// <summary>
        /// Column 0 here, against column 1 in WOmaxLoad_EquipExerRow and column 10 in
        /// WOMaxload_graphRow for a field of the same name.
        /// </summary>
        public int WOPlankey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsWOPlankeyNull() {
            return (this._c1DataRow.IsFieldValueNull(0));
        }

        public void SetWOPlankeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameWOPlankey {
            get {
                return "WOPlankey";
            }
        }

        public int TestGroupSubjectKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsTestGroupSubjectKeyNull() {
            return (this._c1DataRow.IsFieldValueNull(1));
        }

        public void SetTestGroupSubjectKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }

        /// <summary>
        /// Column 2, the only text column in this table, read with a reference cast, so a
        /// non-string value throws InvalidCastException.
        /// </summary>
        public string WOPlanTitle {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsWOPlanTitleNull() {
            return (this._c1DataRow.IsFieldValueNull(2));
        }

        public void SetWOPlanTitleNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameWOPlanTitle {
            get {
                return "WOPlanTitle";
            }
        }

        /// <summary>
        /// Walks up the relation whose child end is this table, using the same string
        /// WOmaxLoad_Athlete_InfoRow.GetWOmaxLoad_PlanRows uses to walk down. For example, a plan
        /// row reached from athlete-info row A should lead back to a wrapper over A here, and the
        /// method returns null when the relation finds no parent.
        /// </summary>
        public WOmaxLoad_Athlete_InfoRow GetWOmaxLoad_Athlete_InfoRow() {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("WOmaxLoad_Athlete_Info - WOmaxLoad_Plan");
            if ((row == null)) {
                return null;
            }
            else {
                return new WOmaxLoad_Athlete_InfoRow(row);
            }
        }
    }
}
