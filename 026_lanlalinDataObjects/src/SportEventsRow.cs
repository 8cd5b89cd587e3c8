/*
 * Wraps one SportEvents row, the hub of the event tables. Its scalar columns include two DateTime
 * values and several int keys, each addressed by ordinal. Three getters climb to parents
 * (SportEvent_Athlete_Info, SportEventTypes, SportPlanTiming) and five collect children (training
 * plan, images, results, circumstances, plan info). The child getters share one pattern: fetch the
 * rows by relation name, then wrap each one with the child type's internal constructor. Their
 * relation names are also exposed as static properties; the parent relation names are not.
 */
using System;
using C1.Data;
namespace lanlalin.DataObjects {
    public class SportEventsRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal SportEventsRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }
        /// <summary>
        /// Returns null unless the row is non-null and passes CheckFullRowsetName for
        /// "SportEvents"; otherwise it wraps the row.
        /// </summary>
        public static SportEventsRow Obj(C1.Data.C1DataRow dataRow) {
            if ((dataRow != null) && dataRow.CheckFullRowsetName("", "SportEvents" )) {
                return new SportEventsRow(dataRow);
            }
            return null;
        }
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        public static string TableName {
             get {
                return "SportEvents";
            }
        }
        /// <summary>
        /// Ordinal 0 unboxed as int, so the stored value must be a boxed int exactly.
        /// </summary>
        public int SportEventKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsSportEventKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetSportEventKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameSportEventKey {
            get {
                return "SportEventKey";
            }
        }
        /// <summary>
        /// Ordinal 1; same exact-int unboxing rule.
        /// </summary>
        public int TestgroupSubjectKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsTestgroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetTestgroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameTestgroupSubjectKey {
            get {
                return "TestgroupSubjectKey";
            }
        }
        /// <summary>
        /// EventDate (ordinal 2) and EventTime (ordinal 3) are separate DateTime columns. Each
        /// unboxes on its own and each has its own null flag, so one can be null while the other is
        /// set.
        /// </summary>
        public DateTime EventDate {
            get {
                return (DateTime)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsEventDateNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetEventDateNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameEventDate {
            get {
                return "EventDate";
            }
        }
        /// <summary>
        /// A DateTime holds both date and time parts, so this getter returns whatever date part is
        /// stored alongside the time.
        /// </summary>
        public DateTime EventTime {
            get {
                return (DateTime)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsEventTimeNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetEventTimeNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameEventTime {
            get {
                return "EventTime";
            }
        }
        /// <summary>
        /// Ordinal 4; int key column, distinct from the SportPlanTrainingKey found on
        /// SportEventResultsRow.
        /// </summary>
        public int SportPlanTimingKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsSportPlanTimingKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetSportPlanTimingKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameSportPlanTimingKey {
            get {
                return "SportPlanTimingKey";
            }
        }
        /// <summary>
        /// A reference cast to string at ordinal 5.
        /// </summary>
        public string Notes {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        /// <summary>
        /// Ordinal 6, placed after Notes; the ordinals follow the rowset's column order, not the
        /// grouping of key columns.
        /// </summary>
        public int SportEventTypeKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(6);
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        public bool IsSportEventTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetSportEventTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameSportEventTypeKey {
            get {
                return "SportEventTypeKey";
            }
        }
        /// <summary>
        /// Ordinal 7, the last column this wrapper maps.
        /// </summary>
        public int EventStatusKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(7);
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        public bool IsEventStatusKeyNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
        public void SetEventStatusKeyNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
        public static string FieldNameEventStatusKey {
            get {
                return "EventStatusKey";
            }
        }
        /// <summary>
        /// Get the SportEvent_Athlete_InfoRow parent relationship
        /// </summary>
        public SportEvent_Athlete_InfoRow GetSportEvent_Athlete_InfoRow() 
        {
            C1DataRow pRow;
            
            // Upward lookup by exact relation string; null comes back when there is no parent.
            pRow = _c1DataRow.GetParentRow("SportEvent_Athlete_Info - SportEvents");
            if (pRow == null)
                return null;
            // Wrapped through the internal constructor, so no rowset-name check is made.
            return new SportEvent_Athlete_InfoRow(pRow);
            
        }
        /// <summary>
        /// Get the SportEvent_TrainingPlanRows child relationships
        /// </summary>
        public SportEvent_TrainingPlanRow[] GetSportEvent_TrainingPlanRows() 
        {
            C1.Data.C1DataRow[] rows;
            int rowCount;
            SportEvent_TrainingPlanRow[] typedRows;
            int count;
            // Same pattern as the other child getters: fetch by relation name, size the array to
            // the count, wrap each row. No children gives an empty array.
            rows = this._c1DataRow.GetChildRows("SportEvents - SportEvent_TrainingPlan");
            rowCount = rows.Length;
            typedRows = new SportEvent_TrainingPlanRow[rowCount];
            for (count = 0; (count < rowCount); count = (count + 1)) {
                typedRows[count] = new SportEvent_TrainingPlanRow(rows[count]);
            }
            return typedRows;
        }
        /// <summary>
        /// The triple underscore in the property name replaces the " - " in the relation string.
        /// </summary>
        public static string RelationNameSportEvents___SportEvent_TrainingPlan {
            get {
                return "SportEvents - SportEvent_TrainingPlan";
            }
        }
        /// <summary>
        /// Get the SportEventImagesRows child relationships
        /// </summary>
        public SportEventImagesRow[] GetSportEventImagesRows() 
        {
            C1.Data.C1DataRow[] rows;
            int rowCount;
            SportEventImagesRow[] typedRows;
            int count;
            // Children are fetched through the "SportEvents - SportEventImages" relation and
            // wrapped in order.
            rows = this._c1DataRow.GetChildRows("SportEvents - SportEventImages");
            rowCount = rows.Length;
            typedRows = new SportEventImagesRow[rowCount];
            for (count = 0; (count < rowCount); count = (count + 1)) {
                typedRows[count] = new SportEventImagesRow(rows[count]);
            }
            return typedRows;
        }
        public static string RelationNameSportEvents___SportEventImages {
            get {
                return "SportEvents - SportEventImages";
            }
        }
        /// <summary>
        /// Get the SportEventResultsRows child relationships
        /// </summary>
        public SportEventResultsRow[] GetSportEventResultsRows() 
        {
            C1.Data.C1DataRow[] rows;
            int rowCount;
            SportEventResultsRow[] typedRows;
            int count;
            // This is the inverse of SportEventResultsRow.GetSportEventsRow, which walks the same
            // relation upward.
            rows = this._c1DataRow.GetChildRows("SportEvents - SportEventResults");
            rowCount = rows.Length;
            typedRows = new SportEventResultsRow[rowCount];
            for (count = 0; (count < rowCount); count = (count + 1)) {
                typedRows[count] = new SportEventResultsRow(rows[count]);
            }
            return typedRows;
        }
        public static string RelationNameSportEvents___SportEventResults {
            get {
                return "SportEvents - SportEventResults";
            }
        }
        /// <summary>
        /// Get the SportEventCircumstancesRows child relationships
        /// </summary>
        public SportEventCircumstancesRow[] GetSportEventCircumstancesRows() 
        {
            C1.Data.C1DataRow[] rows;
            int rowCount;
            SportEventCircumstancesRow[] typedRows;
            int count;
            // Same fetch-and-wrap pattern for circumstances rows; a row with no children yields a
            // zero-length array.
            rows = this._c1DataRow.GetChildRows("SportEvents - SportEventCircumstances");
            rowCount = rows.Length;
            typedRows = new SportEventCircumstancesRow[rowCount];
            for (count = 0; (count < rowCount); count = (count + 1)) {
                typedRows[count] = new SportEventCircumstancesRow(rows[count]);
            }
            return typedRows;
        }
        public static string RelationNameSportEvents___SportEventCircumstances {
            get {
                return "SportEvents - SportEventCircumstances";
            }
        }
        /// <summary>
        /// Get the SportEvent_PlanInfoRows child relationships
        /// </summary>
        public SportEvent_PlanInfoRow[] GetSportEvent_PlanInfoRows() 
        {
            C1.Data.C1DataRow[] rows;
            int rowCount;
            SportEvent_PlanInfoRow[] typedRows;
            int count;
            // Same fetch-and-wrap pattern for plan-info rows.
            rows = this._c1DataRow.GetChildRows("SportEvents - SportEvent_PlanInfo");
            rowCount = rows.Length;
            typedRows = new SportEvent_PlanInfoRow[rowCount];
            for (count = 0; (count < rowCount); count = (count + 1)) {
                typedRows[count] = new SportEvent_PlanInfoRow(rows[count]);
            }
            return typedRows;
        }
        public static string RelationNameSportEvents___SportEvent_PlanInfo {
            get {
                return "SportEvents - SportEvent_PlanInfo";
            }
        }
        /// <summary>
        /// Get the SportEventTypesRow parent relationship
        /// </summary>
        public SportEventTypesRow GetSportEventTypesRow() 
        {
            C1DataRow pRow;
            
            // Shares its relation string with SportEventTypesRow.GetSportEventsRows, so the two
            // navigate one relation in opposite directions.
            pRow = _c1DataRow.GetParentRow("SportEventTypes - SportEvents");
            if (pRow == null)
                return null;
            return new SportEventTypesRow(pRow);
            
        }
        /// <summary>
        /// Get the SportPlanTimingRow parent relationship
        /// </summary>
        public SportPlanTimingRow GetSportPlanTimingRow() 
        {
            C1DataRow pRow;
            
            // Parent lookup through "SportPlanTiming - SportEvents". SportPlan_TimingInfoRow
            // reaches the same parent type through a different relation.
            pRow = _c1DataRow.GetParentRow("SportPlanTiming - SportEvents");
            if (pRow == null)
                return null;
            return new SportPlanTimingRow(pRow);
            
        }
    }
}
