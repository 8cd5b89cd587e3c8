/*
 * Wraps C1.Data rows of the ds_WOEvents rowsets WOEvents and WOEventSets in typed classes, so
 * callers read and write each field through a named property instead of a column ordinal. Each
 * wrapper holds one C1DataRow and forwards every get, set and null test straight to it, so nothing
 * is cached and every change lands in the underlying row at once. Callers get a wrapper from Obj,
 * which checks the rowset name, and then walk relations from it. A WOEvents row leads to its
 * WOEventExercises, WOEvent_PlanExercise and WOevent_PlanInfo children and its
 * WOEvent_Athlete_Info parent; a WOEventSets row leads to its WOEventExercises parent.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects.ds_WOEvents
{
    /// <summary>
    /// Typed view of one row of the WOEvents rowset; it holds no data of its own, so two wrappers
    /// over the same C1DataRow see each other's writes.
    /// </summary>
    public class WOEventsRow 
    {
        /// <summary>
        /// The only state: every property and method below reads or writes through this reference,
        /// which is set once and never replaced.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Wraps without checking the rowset name, unlike Obj; the relation getters in this
        /// namespace call it on rows they fetched by relation name, which is why it is internal.
        /// </summary>
        internal WOEventsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Returns null both for a null row and for a row from any other rowset, so callers must
        /// test the result; for example, a row of ds_WOEvents/WOEventSets passed here fails the
        /// name check and yields null rather than a mis-typed wrapper.
        /// </summary>
        public static WOEventsRow Obj(C1.Data.C1DataRow row) 
        {
            bool nameMatch = (row == null) ? false : row.CheckFullRowsetName("ds_WOEvents", "WOEvents");
            return nameMatch ? new WOEventsRow(row) : null;
        }

        /// <summary>
        /// Exposes the wrapped C1DataRow for calls the typed members do not cover; writes through
        /// it and through the properties reach the same row.
        /// </summary>
        public C1.Data.C1DataRow Row { get { return _c1DataRow;}}

        /// <summary>
        /// Rowset name, the same string Obj checks against.
        /// </summary>
        public static string TableViewName { get { return "WOEvents"; }}

        /// <summary>
        /// Every accessor addresses its field by ordinal, here 0, so these ordinals must follow the
        /// WOEvents field order; if the schema's field order changes, each property silently reads
        /// and writes a different column.
        /// </summary>
        public int WOEventKey
        {
            // No null handling happens here beyond the library call; test IsWOEventKeyNull first
            // when the field may be empty.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsWOEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

        /// <summary>
        /// Use this rather than the setter to clear the field, since the setter takes a
        /// non-nullable int.
        /// </summary>
        public void SetWOEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        /// <summary>
        /// Field name for lookups by name, such as binding or filtering; it matches the property
        /// name in this rowset.
        /// </summary>
        public static string FieldNameWOEventKey { get { return "WOEventKey"; }}

        /// <summary>
        /// Ordinal 1; like every getter here it casts the stored value directly, so the column must
        /// hold a DateTime.
        /// </summary>
        public System.DateTime WOEventDate
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsWOEventDateNull() { return _c1DataRow.IsFieldValueNull(1); }

        public void SetWOEventDateNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameWOEventDate { get { return "WOEventDate"; }}

        public int WOPlanTimingKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsWOPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(2); }

        public void SetWOPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameWOPlanTimingKey { get { return "WOPlanTimingKey"; }}

        /// <summary>
        /// Ordinal 3, a second DateTime column next to WOEventDate at ordinal 1; each is read and
        /// written on its own, with no link kept between them.
        /// </summary>
        public System.DateTime WOEventTime
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsWOEventTimeNull() { return _c1DataRow.IsFieldValueNull(3); }

        public void SetWOEventTimeNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameWOEventTime { get { return "WOEventTime"; }}

        public int WOEventDuration
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsWOEventDurationNull() { return _c1DataRow.IsFieldValueNull(4); }

        public void SetWOEventDurationNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameWOEventDuration { get { return "WOEventDuration"; }}

        public int TestGroupSubjectKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsTestGroupSubjectKeyNull() { return _c1DataRow.IsFieldValueNull(5); }

        public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(5); }

        public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; }}

        public int EventStatusKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        public bool IsEventStatusKeyNull() { return _c1DataRow.IsFieldValueNull(6); }

        public void SetEventStatusKeyNull() { _c1DataRow.SetFieldValueNull(6); }

        public static string FieldNameEventStatusKey { get { return "EventStatusKey"; }}

        /// <summary>
        /// The getter casts to string, so an empty Notes field must be tested with IsNotesNull
        /// before reading.
        /// </summary>
        public string Notes
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(7); }
            set { _c1DataRow.SetFieldValue(7, value); }
        }

        public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(7); }

        public void SetNotesNull() { _c1DataRow.SetFieldValueNull(7); }

        public static string FieldNameNotes { get { return "Notes"; }}

        /// <summary>
        /// Fetches children through the relation named by the literal below and wraps each one in
        /// order; the result array has the same length as the library's array, so an event with no
        /// exercises gives a zero-length array.
        /// </summary>
        public WOEventExercisesRow[] GetWOEventExercisesRows() 
        {
            // This literal must equal RelationNameWOEvents___WOEventExercises; changing one
            // without the other breaks the lookup for callers using the property.
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOEvents - WOEventExercises");
            int len = rows.Length;
            WOEventExercisesRow[] list = new WOEventExercisesRow[len];
            for (int i=0; i < len; i++) list[i] = new WOEventExercisesRow(rows[i]);
            return list;
        }

        /// <summary>
        /// Relation name published for callers; it duplicates the literal used in
        /// GetWOEventExercisesRows.
        /// </summary>
        public static string RelationNameWOEvents___WOEventExercises { get { return "WOEvents - WOEventExercises"; }}

        /// <summary>
        /// Same pattern as GetWOEventExercisesRows over the WOEvent_PlanExercise relation.
        /// </summary>
        public WOEvent_PlanExerciseRow[] GetWOEvent_PlanExerciseRows() 
        {
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOEvents - WOEvent_PlanExercise");
            int len = rows.Length;
            WOEvent_PlanExerciseRow[] list = new WOEvent_PlanExerciseRow[len];
            for (int i=0; i < len; i++) list[i] = new WOEvent_PlanExerciseRow(rows[i]);
            return list;
        }

        public static string RelationNameWOEvents___WOEvent_PlanExercise { get { return "WOEvents - WOEvent_PlanExercise"; }}

        /// <summary>
        /// Same pattern over the WOevent_PlanInfo relation; note the lower-case "e" in the relation
        /// name, which must be kept as written.
        /// </summary>
        public WOevent_PlanInfoRow[] GetWOevent_PlanInfoRows() 
        {
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOEvents - WOevent_PlanInfo");
            int len = rows.Length;
            WOevent_PlanInfoRow[] list = new WOevent_PlanInfoRow[len];
            for (int i=0; i < len; i++) list[i] = new WOevent_PlanInfoRow(rows[i]);
            return list;
        }

        public static string RelationNameWOEvents___WOevent_PlanInfo { get { return "WOEvents - WOevent_PlanInfo"; }}

        /// <summary>
        /// Follows the relation from the parent side, so it yields at most one row; a missing
        /// parent gives null instead of a wrapper around null.
        /// </summary>
        public WOEvent_Athlete_InfoRow GetWOEvent_Athlete_InfoRow() 
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOEvent_Athlete_Info - WOEvents");
            return (row == null) ? null : new WOEvent_Athlete_InfoRow(row);
        }
    }

    /// <summary>
    /// Typed view of one WOEventSets row; it sits below WOEventExercises, the child rowset that
    /// WOEventsRow reaches through GetWOEventExercisesRows.
    /// </summary>
    public class WOEventSetsRow 
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOEventSetsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Same checks as WOEventsRow.Obj, against the WOEventSets rowset name.
        /// </summary>
        public static WOEventSetsRow Obj(C1.Data.C1DataRow row) 
        {
            bool nameMatch = (row == null) ? false : row.CheckFullRowsetName("ds_WOEvents", "WOEventSets");
            return nameMatch ? new WOEventSetsRow(row) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow;}}

        public static string TableViewName { get { return "WOEventSets"; }}

        /// <summary>
        /// Ordinals 0 to 7 run in field order, from WOEventSetKey through EndBPM; each getter casts
        /// to int with no null handling of its own.
        /// </summary>
        public int WOEventSetKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsWOEventSetKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

        public void SetWOEventSetKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameWOEventSetKey { get { return "WOEventSetKey"; }}

        /// <summary>
        /// Ordinal 1, the column that links a set to its WOEventExercises parent.
        /// </summary>
        public int WOEventExerciseKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsWOEventExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(1); }

        public void SetWOEventExerciseKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameWOEventExerciseKey { get { return "WOEventExerciseKey"; }}

        public int WOplanSetKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsWOplanSetKeyNull() { return _c1DataRow.IsFieldValueNull(2); }

        public void SetWOplanSetKeyNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameWOplanSetKey { get { return "WOplanSetKey"; }}

        public int ActualLoad
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsActualLoadNull() { return _c1DataRow.IsFieldValueNull(3); }

        public void SetActualLoadNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameActualLoad { get { return "ActualLoad"; }}

        public int ActualReps
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsActualRepsNull() { return _c1DataRow.IsFieldValueNull(4); }

        public void SetActualRepsNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameActualReps { get { return "ActualReps"; }}

        public int ActualRest
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsActualRestNull() { return _c1DataRow.IsFieldValueNull(5); }

        public void SetActualRestNull() { _c1DataRow.SetFieldValueNull(5); }

        public static string FieldNameActualRest { get { return "ActualRest"; }}

        public int StartBPM
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        public bool IsStartBPMNull() { return _c1DataRow.IsFieldValueNull(6); }

        public void SetStartBPMNull() { _c1DataRow.SetFieldValueNull(6); }

        public static string FieldNameStartBPM { get { return "StartBPM"; }}

        public int EndBPM
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
            set { _c1DataRow.SetFieldValue(7, value); }
        }

        public bool IsEndBPMNull() { return _c1DataRow.IsFieldValueNull(7); }

        public void SetEndBPMNull() { _c1DataRow.SetFieldValueNull(7); }

        public static string FieldNameEndBPM { get { return "EndBPM"; }}

        /// <summary>
        /// Returns null when the set has no parent under this relation, so callers walking upward
        /// must test before use.
        /// </summary>
        public WOEventExercisesRow GetWOEventExercisesRow() 
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOEventExercises - WOEventSets");
            return (row == null) ? null : new WOEventExercisesRow(row);
        }
    }
}
