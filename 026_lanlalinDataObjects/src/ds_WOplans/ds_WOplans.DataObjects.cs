/*
 * Wraps C1.Data rows of the ds_WOplans rowsets WOplan_ExerInfo, WOPlanExercises, WOpl_EquipExer,
 * WOPlanWorkDistance and WOpl_WorkDistance in typed classes, so each field is reached through a
 * named property over a fixed column ordinal. Each wrapper keeps a single C1DataRow reference and
 * sends every get, set and null test straight to it. Obj builds a wrapper only after the rowset
 * name matches; the relation getters wrap the rows they fetch directly. WOPlanExercisesRow is the
 * hub: it reaches up to its WOplanTiming parent and down to WOplan_ExerInfo, WOplanSets,
 * WOPlanWorkDistance and WOpl_WorkDistance children, and three of those children lead back to it.
 * Several field names contain spaces, so the FieldName properties, not the property names, give
 * the strings to use in lookups by name.
 */
using C1.Data;

namespace lanlalin.DataObjects.ds_WOplans
{
    /// <summary>
    /// Typed view of one WOplan_ExerInfo row, a child of WOPlanExercises keyed by WOPlanExerciseKey
    /// at ordinal 0.
    /// </summary>
    public class WOplan_ExerInfoRow 
    {
        /// <summary>
        /// Sole state; every member below works through this reference.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Skips the rowset-name check; GetWOplan_ExerInfoRows calls it on rows fetched through the
        /// WOPlanExercises relation.
        /// </summary>
        internal WOplan_ExerInfoRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Gives null for a null row or a foreign rowset; for example, a ds_WOplans/WOpl_EquipExer
        /// row fails the check here, because both the dataset and the rowset name must match.
        /// </summary>
        public static WOplan_ExerInfoRow Obj(C1.Data.C1DataRow row) 
        {
            bool nameMatch = (row == null) ? false : row.CheckFullRowsetName("ds_WOplans", "WOplan_ExerInfo");
            return nameMatch ? new WOplan_ExerInfoRow(row) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow;}}

        public static string TableViewName { get { return "WOplan_ExerInfo"; }}

        public int WOPlanExerciseKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsWOPlanExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

        public void SetWOPlanExerciseKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameWOPlanExerciseKey { get { return "WOPlanExerciseKey"; }}

        /// <summary>
        /// The getter casts to string with no null handling of its own; call IsWOplan_DescNull
        /// first when the field may be empty.
        /// </summary>
        public string WOplan_Desc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsWOplan_DescNull() { return _c1DataRow.IsFieldValueNull(1); }

        public void SetWOplan_DescNull() { _c1DataRow.SetFieldValueNull(1); }

        /// <summary>
        /// The stored field name has a space where the property has an underscore, so looking up
        /// "WOplan_Desc" by name would not find this column.
        /// </summary>
        public static string FieldNameWOplan_Desc { get { return "WOplan Desc"; }}

        /// <summary>
        /// Navigates to the single parent row and returns null when there is none.
        /// </summary>
        public WOPlanExercisesRow GetWOPlanExercisesRow() 
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOPlanExercises - WOplan_ExerInfo");
            return (row == null) ? null : new WOPlanExercisesRow(row);
        }
    }

    /// <summary>
    /// Typed view of one WOPlanExercises row, the row that links a timing entry to its exercise
    /// info, sets and work-distance rows.
    /// </summary>
    public class WOPlanExercisesRow 
    {
        /// <summary>
        /// Sole state; each getter, setter, null test and relation call forwards to it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal WOPlanExercisesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Same null and name checks as the other Obj methods, against the WOPlanExercises rowset.
        /// </summary>
        public static WOPlanExercisesRow Obj(C1.Data.C1DataRow row) 
        {
            bool nameMatch = (row == null) ? false : row.CheckFullRowsetName("ds_WOplans", "WOPlanExercises");
            return nameMatch ? new WOPlanExercisesRow(row) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow;}}

        public static string TableViewName { get { return "WOPlanExercises"; }}

        /// <summary>
        /// Ordinal 0; the child rowsets below carry this value as their WOPlanExerciseKey column.
        /// </summary>
        public int WOPlanExerciseKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsWOPlanExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

        public void SetWOPlanExerciseKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameWOPlanExerciseKey { get { return "WOPlanExerciseKey"; }}

        /// <summary>
        /// Ordinal 1, the column that ties this row to its WOplanTiming parent reached by
        /// GetWOplanTimingRow.
        /// </summary>
        public int WOPlanTimingKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsWOPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(1); }

        public void SetWOPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameWOPlanTimingKey { get { return "WOPlanTimingKey"; }}

        /// <summary>
        /// Ordinal 2; the int cast means the column must hold an int, and an empty value needs
        /// IsSeqNoNull first.
        /// </summary>
        public int SeqNo
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsSeqNoNull() { return _c1DataRow.IsFieldValueNull(2); }

        public void SetSeqNoNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameSeqNo { get { return "SeqNo"; }}

        /// <summary>
        /// Cast to bool, so an empty flag is not read as false; test IsActiveFlagNull before
        /// reading.
        /// </summary>
        public bool ActiveFlag
        {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(3); }

        public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameActiveFlag { get { return "ActiveFlag"; }}

        /// <summary>
        /// Ordinal 4, spelled as written; WOpl_EquipExerRow and WOpl_WorkDistanceRow name their key
        /// column differently.
        /// </summary>
        public int EquipmentExerciseKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsEquipmentExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(4); }

        public void SetEquipmentExerciseKeyNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameEquipmentExerciseKey { get { return "EquipmentExerciseKey"; }}

        /// <summary>
        /// Walks one level up; returns null when this exercise has no timing parent.
        /// </summary>
        public WOplanTimingRow GetWOplanTimingRow() 
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOplanTiming - WOPlanExercises");
            return (row == null) ? null : new WOplanTimingRow(row);
        }

        /// <summary>
        /// Wraps each child in library order; no children give a zero-length array, and the
        /// relation literal must match RelationNameWOPlanExercises___WOplan_ExerInfo.
        /// </summary>
        public WOplan_ExerInfoRow[] GetWOplan_ExerInfoRows() 
        {
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOPlanExercises - WOplan_ExerInfo");
            int len = rows.Length;
            WOplan_ExerInfoRow[] list = new WOplan_ExerInfoRow[len];
            for (int i=0; i < len; i++) list[i] = new WOplan_ExerInfoRow(rows[i]);
            return list;
        }

        public static string RelationNameWOPlanExercises___WOplan_ExerInfo { get { return "WOPlanExercises - WOplan_ExerInfo"; }}

        /// <summary>
        /// Same pattern over the WOplanSets relation; the child rows are wrapped in WOplanSetsRow.
        /// </summary>
        public WOplanSetsRow[] GetWOplanSetsRows() 
        {
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOPlanExercises - WOplanSets");
            int len = rows.Length;
            WOplanSetsRow[] list = new WOplanSetsRow[len];
            for (int i=0; i < len; i++) list[i] = new WOplanSetsRow(rows[i]);
            return list;
        }

        public static string RelationNameWOPlanExercises___WOplanSets { get { return "WOPlanExercises - WOplanSets"; }}

        /// <summary>
        /// Children through the WOPlanWorkDistance relation;
        /// WOPlanWorkDistanceRow.GetWOPlanExercisesRow walks the same relation back to this row.
        /// </summary>
        public WOPlanWorkDistanceRow[] GetWOPlanWorkDistanceRows() 
        {
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOPlanExercises - WOPlanWorkDistance");
            int len = rows.Length;
            WOPlanWorkDistanceRow[] list = new WOPlanWorkDistanceRow[len];
            for (int i=0; i < len; i++) list[i] = new WOPlanWorkDistanceRow(rows[i]);
            return list;
        }

        public static string RelationNameWOPlanExercises___WOPlanWorkDistance { get { return "WOPlanExercises - WOPlanWorkDistance"; }}

        /// <summary>
        /// A second, separate work-distance relation, to WOpl_WorkDistance; its rows are wrapped in
        /// a different type and come back through WOpl_WorkDistanceRow.GetWOPlanExercisesRow.
        /// </summary>
        public WOpl_WorkDistanceRow[] GetWOpl_WorkDistanceRows() 
        {
            C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOPlanExercises - WOpl_WorkDistance");
            int len = rows.Length;
            WOpl_WorkDistanceRow[] list = new WOpl_WorkDistanceRow[len];
            for (int i=0; i < len; i++) list[i] = new WOpl_WorkDistanceRow(rows[i]);
            return list;
        }

        public static string RelationNameWOPlanExercises___WOpl_WorkDistance { get { return "WOPlanExercises - WOpl_WorkDistance"; }}
    }

    /// <summary>
    /// Typed view of one WOpl_EquipExer row, with a key and four string fields; unlike the other
    /// wrappers here it has no relation getters.
    /// </summary>
    public class WOpl_EquipExerRow 
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOpl_EquipExerRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Checked against the WOpl_EquipExer rowset name; any other row gives null.
        /// </summary>
        public static WOpl_EquipExerRow Obj(C1.Data.C1DataRow row) 
        {
            bool nameMatch = (row == null) ? false : row.CheckFullRowsetName("ds_WOplans", "WOpl_EquipExer");
            return nameMatch ? new WOpl_EquipExerRow(row) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow;}}

        public static string TableViewName { get { return "WOpl_EquipExer"; }}

        /// <summary>
        /// Ordinal 0; the same spelling as the key at ordinal 2 of WOpl_WorkDistanceRow.
        /// </summary>
        public int EquipmentExcerciseKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsEquipmentExcerciseKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

        public void SetEquipmentExcerciseKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameEquipmentExcerciseKey { get { return "EquipmentExcerciseKey"; }}

        public string Equipment
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsEquipmentNull() { return _c1DataRow.IsFieldValueNull(1); }

        public void SetEquipmentNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameEquipment { get { return "Equipment"; }}

        public string Exercise
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsExerciseNull() { return _c1DataRow.IsFieldValueNull(2); }

        public void SetExerciseNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameExercise { get { return "Exercise"; }}

        /// <summary>
        /// Ordinal 3; the stored field name is "Muscle Group" with a space, so name-based lookups
        /// must use FieldNameMuscle_Group.
        /// </summary>
        public string Muscle_Group
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsMuscle_GroupNull() { return _c1DataRow.IsFieldValueNull(3); }

        public void SetMuscle_GroupNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameMuscle_Group { get { return "Muscle Group"; }}

        /// <summary>
        /// Ordinal 4; its stored field name also contains a space, given by
        /// FieldNameEquipment_Exercise.
        /// </summary>
        public string Equipment_Exercise
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsEquipment_ExerciseNull() { return _c1DataRow.IsFieldValueNull(4); }

        public void SetEquipment_ExerciseNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameEquipment_Exercise { get { return "Equipment Exercise"; }}
    }

    /// <summary>
    /// Typed view of one WOPlanWorkDistance row, joining a plan exercise to a work-distance entry
    /// by their two keys at ordinals 1 and 2.
    /// </summary>
    public class WOPlanWorkDistanceRow 
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOPlanWorkDistanceRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static WOPlanWorkDistanceRow Obj(C1.Data.C1DataRow row) 
        {
            bool nameMatch = (row == null) ? false : row.CheckFullRowsetName("ds_WOplans", "WOPlanWorkDistance");
            return nameMatch ? new WOPlanWorkDistanceRow(row) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow;}}

        public static string TableViewName { get { return "WOPlanWorkDistance"; }}

        /// <summary>
        /// Ordinal 0 with a lower-case "p" in its name, unlike the WOPlanExerciseKey field at
        /// ordinal 1.
        /// </summary>
        public int WOplanWorkDistanceKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsWOplanWorkDistanceKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

        public void SetWOplanWorkDistanceKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameWOplanWorkDistanceKey { get { return "WOplanWorkDistanceKey"; }}

        public int WOPlanExerciseKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsWOPlanExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(1); }

        public void SetWOPlanExerciseKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameWOPlanExerciseKey { get { return "WOPlanExerciseKey"; }}

        public int WorkDistanceKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsWorkDistanceKeyNull() { return _c1DataRow.IsFieldValueNull(2); }

        public void SetWorkDistanceKeyNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameWorkDistanceKey { get { return "WorkDistanceKey"; }}

        /// <summary>
        /// Cast to bool; test IsActiveFlagNull first, since an empty flag has no false value to
        /// fall back on.
        /// </summary>
        public bool ActiveFlag
        {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(3); }

        public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameActiveFlag { get { return "ActiveFlag"; }}

        /// <summary>
        /// Returns the parent reached through the WOPlanWorkDistance relation, or null when there
        /// is none.
        /// </summary>
        public WOPlanExercisesRow GetWOPlanExercisesRow() 
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOPlanExercises - WOPlanWorkDistance");
            return (row == null) ? null : new WOPlanExercisesRow(row);
        }
    }

    /// <summary>
    /// Typed view of one WOpl_WorkDistance row; its fields span keys, an athlete, a distance and
    /// its unit, and it reaches its WOPlanExercises parent through its own relation.
    /// </summary>
    public class WOpl_WorkDistanceRow 
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal WOpl_WorkDistanceRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static WOpl_WorkDistanceRow Obj(C1.Data.C1DataRow row) 
        {
            bool nameMatch = (row == null) ? false : row.CheckFullRowsetName("ds_WOplans", "WOpl_WorkDistance");
            return nameMatch ? new WOpl_WorkDistanceRow(row) : null;
        }

        public C1.Data.C1DataRow Row { get { return _c1DataRow;}}

        public static string TableViewName { get { return "WOpl_WorkDistance"; }}

        /// <summary>
        /// Ordinal 0 here, whereas WOPlanWorkDistanceRow keeps WorkDistanceKey at ordinal 2; each
        /// wrapper's ordinals follow its own rowset.
        /// </summary>
        public int WorkDistanceKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsWorkDistanceKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

        public void SetWorkDistanceKeyNull() { _c1DataRow.SetFieldValueNull(0); }

        public static string FieldNameWorkDistanceKey { get { return "WorkDistanceKey"; }}

        public int WOPlanExerciseKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsWOPlanExerciseKeyNull() { return _c1DataRow.IsFieldValueNull(1); }

        public void SetWOPlanExerciseKeyNull() { _c1DataRow.SetFieldValueNull(1); }

        public static string FieldNameWOPlanExerciseKey { get { return "WOPlanExerciseKey"; }}

        public int EquipmentExcerciseKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsEquipmentExcerciseKeyNull() { return _c1DataRow.IsFieldValueNull(2); }

        public void SetEquipmentExcerciseKeyNull() { _c1DataRow.SetFieldValueNull(2); }

        public static string FieldNameEquipmentExcerciseKey { get { return "EquipmentExcerciseKey"; }}

        public string Athlete
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsAthleteNull() { return _c1DataRow.IsFieldValueNull(3); }

        public void SetAthleteNull() { _c1DataRow.SetFieldValueNull(3); }

        public static string FieldNameAthlete { get { return "Athlete"; }}

        /// <summary>
        /// Cast to float, so the stored value must be a float; a boxed double would not cast, and
        /// an empty field needs IsDistanceNull first.
        /// </summary>
        public float Distance
        {
            get { return (float)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsDistanceNull() { return _c1DataRow.IsFieldValueNull(4); }

        public void SetDistanceNull() { _c1DataRow.SetFieldValueNull(4); }

        public static string FieldNameDistance { get { return "Distance"; }}

        /// <summary>
        /// Ordinal 5, a string read next to Distance; the two are stored and read separately.
        /// </summary>
        public string UOM
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsUOMNull() { return _c1DataRow.IsFieldValueNull(5); }

        public void SetUOMNull() { _c1DataRow.SetFieldValueNull(5); }

        public static string FieldNameUOM { get { return "UOM"; }}

        /// <summary>
        /// Ordinal 6; the stored field name is "Athlete WorkDistance" with a space, given by
        /// FieldNameAthlete_WorkDistance.
        /// </summary>
        public string Athlete_WorkDistance
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        public bool IsAthlete_WorkDistanceNull() { return _c1DataRow.IsFieldValueNull(6); }

        public void SetAthlete_WorkDistanceNull() { _c1DataRow.SetFieldValueNull(6); }

        public static string FieldNameAthlete_WorkDistance { get { return "Athlete WorkDistance"; }}

        /// <summary>
        /// Uses the WOpl_WorkDistance relation rather than WOPlanWorkDistance, so a row from one
        /// work-distance rowset never reaches its parent through the other's relation.
        /// </summary>
        public WOPlanExercisesRow GetWOPlanExercisesRow() 
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOPlanExercises - WOpl_WorkDistance");
            return (row == null) ? null : new WOPlanExercisesRow(row);
        }
    }
}
