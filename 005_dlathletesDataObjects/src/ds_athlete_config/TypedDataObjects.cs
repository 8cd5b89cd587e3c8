/*
 * Wraps rows of the ds_athlete_config dataset in typed classes, one per table or view, so callers
 * can read and write columns as int, float, bool, DateTime or string instead of as object. Each
 * class keeps the row it was given in a private field and reaches every column by ordinal
 * position, so the indexes used here must match the rowset's column order. For each column a class
 * offers a cast getter, a setter, an Is...Null test, a Set...Null writer and a static FieldName...
 * string for access by name. Callers get a wrapper through the static Obj factory, which checks
 * the row's dataset and rowset name. The Get...Row navigation methods instead build parent
 * wrappers straight through the internal constructor. Wrappers hold no copy of any value: every
 * read and write goes through the row object.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
    /// <summary>
    /// Typed wrapper over an ath_bloodtypes row with two columns: an int key at ordinal 0 and a
    /// string at ordinal 1. It has no navigation methods.
    /// </summary>
    public class ath_bloodtypesRow
    {
        /// <summary>
        /// The wrapped row. Only the constructor assigns it, so a wrapper stays bound to one row
        /// for its whole life.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Stores the row without any null or rowset-name check. Code outside the assembly must go
        /// through Obj, which does those checks.
        /// </summary>
        internal ath_bloodtypesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Returns null rather than throwing, so callers must test the result. For a null row, or a
        /// row for which CheckFullRowsetName("ds_athlete_config", "ath_bloodtypes") is false, no
        /// wrapper is made.
        /// </summary>
        public static ath_bloodtypesRow Obj(C1.Data.C1DataRow row)
        {
            // The null test comes first so the || short-circuits and CheckFullRowsetName is never
            // called on a null reference.
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "ath_bloodtypes"))
            {
                return null;
            }
            return new ath_bloodtypesRow(row);
        }

        /// <summary>
        /// Exposes the wrapped row for members this class does not surface. Because it is the same
        /// object the typed properties use, changes made through either are seen by both.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        /// <summary>
        /// Static, so the name is available without a row instance. It is the same literal Obj
        /// passes to CheckFullRowsetName.
        /// </summary>
        public static string TableViewName
        {
            get
            {
                return @"ath_bloodtypes";
            }
        }

        /// <summary>
        /// Reads ordinal 0 and unboxes it with an (int) cast. Unboxing needs the exact boxed type:
        /// a value stored as long or short would throw InvalidCastException instead of being
        /// converted.
        /// </summary>
        public int BloodTypeKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// An int property has no way to return null, so a null key can only be detected here,
        /// before the getter is relied on.
        /// </summary>
        public bool IsBloodTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Clears the column through SetFieldValueNull, because the int setter has no way to pass a
        /// null.
        /// </summary>
        public void SetBloodTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Column name for access by name. It must stay in step with ordinal 0, which the accessors
        /// above use.
        /// </summary>
        public static string FieldNameBloodTypeKey
        {
            get
            {
                return @"BloodTypeKey";
            }
        }

        /// <summary>
        /// Ordinal 1. The (string) cast is a reference conversion, so a null returned by the row
        /// would pass through as null rather than throw, unlike the value-type getters.
        /// </summary>
        public string Blood_Type
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsBlood_TypeNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetBlood_TypeNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// The stored name has a space ("Blood Type") where the property has an underscore. Lookups
        /// by name must use this string, not the property name.
        /// </summary>
        public static string FieldNameBlood_Type
        {
            get
            {
                return @"Blood Type";
            }
        }
    }

    /// <summary>
    /// Typed wrapper over an ExerciseWorkDistance row with four columns: int keys at ordinals 0 to
    /// 2 and a float Distance at 3. GetAthletesRow reaches the related Athletes row.
    /// </summary>
    public class ExerciseWorkDistanceRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal ExerciseWorkDistanceRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Same pattern as the other factories. It yields null unless the row passes the name check
        /// for "ExerciseWorkDistance" in "ds_athlete_config".
        /// </summary>
        public static ExerciseWorkDistanceRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "ExerciseWorkDistance"))
            {
                return null;
            }
            return new ExerciseWorkDistanceRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return @"ExerciseWorkDistance";
            }
        }

        /// <summary>
        /// The row's own key, at ordinal 0, read by unboxing to int.
        /// </summary>
        public int WorkDistanceKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsWorkDistanceKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetWorkDistanceKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameWorkDistanceKey
        {
            get
            {
                return @"WorkDistanceKey";
            }
        }

        /// <summary>
        /// Ordinal 1 holds the athlete key as a plain int. This property does no lookup;
        /// GetAthletesRow is the way to reach the related row.
        /// </summary>
        public int AthleteKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteKey
        {
            get
            {
                return @"AthleteKey";
            }
        }

        /// <summary>
        /// Ordinal 2. Its field name is "EquipmentExerciseKey", whereas Ath_Equip_ExerRow uses
        /// "EquipmentExcerciseKey", so by-name code cannot share one constant for both.
        /// </summary>
        public int EquipmentExerciseKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }

            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsEquipmentExerciseKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetEquipmentExerciseKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameEquipmentExerciseKey
        {
            get
            {
                return @"EquipmentExerciseKey";
            }
        }

        /// <summary>
        /// Ordinal 3, unboxed with a (float) cast. The value must be boxed as System.Single: a
        /// stored double, for example 12.5d, would throw InvalidCastException on read rather than
        /// narrow to 12.5f.
        /// </summary>
        public float Distance
        {
            get
            {
                return ((float)(_c1DataRow.GetFieldValueNotNull(3)));
            }

            // The float is boxed as Single when passed to SetFieldValue, so values written here
            // read back through the getter without a cast failure.
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsDistanceNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// The only way to store null here, since the float setter cannot express it.
        /// </summary>
        public void SetDistanceNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameDistance
        {
            get
            {
                return @"Distance";
            }
        }

        /// <summary>
        /// Asks the row for its parent through a named relation and wraps the result with the
        /// internal constructor, skipping Obj's rowset check. When GetParentRow returns null, null
        /// is returned instead of a wrapper over null. Each call builds a new wrapper object.
        /// </summary>
        public AthletesRow GetAthletesRow()
        {
            // The relation name must match the dataset's relation exactly, spaces around the
            // hyphen included. A mismatch compiles without error.
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Athletes - ExerciseWorkDistance");
            return ((parentRow == null) ? null : new AthletesRow(parentRow));
        }
    }

    /// <summary>
    /// Typed wrapper over an Ath_Equip_Exer row: an int key at ordinal 0 and three strings at
    /// ordinals 1 to 3. It offers no navigation method.
    /// </summary>
    public class Ath_Equip_ExerRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal Ath_Equip_ExerRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Null unless the row passes the name check for "Ath_Equip_Exer". The null test runs first
        /// so the check is never called on a null row.
        /// </summary>
        public static Ath_Equip_ExerRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "Ath_Equip_Exer"))
            {
                return null;
            }
            return new Ath_Equip_ExerRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return @"Ath_Equip_Exer";
            }
        }

        /// <summary>
        /// Key at ordinal 0. The property and field name keep the spelling "Excercise", which
        /// lookups by name must reproduce exactly.
        /// </summary>
        public int EquipmentExcerciseKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsEquipmentExcerciseKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetEquipmentExcerciseKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameEquipmentExcerciseKey
        {
            get
            {
                return @"EquipmentExcerciseKey";
            }
        }

        /// <summary>
        /// Ordinal 1, a string. A null from the row passes through the cast unchanged.
        /// </summary>
        public string Equipment_Desc
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsEquipment_DescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetEquipment_DescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Name with a space, "Equipment Desc", unlike the underscored property name.
        /// </summary>
        public static string FieldNameEquipment_Desc
        {
            get
            {
                return @"Equipment Desc";
            }
        }

        /// <summary>
        /// Ordinal 2, a string read and written exactly like the column before it.
        /// </summary>
        public string Exercise_Desc
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }

            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsExercise_DescNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetExercise_DescNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Also stored with a space, "Exercise Desc".
        /// </summary>
        public static string FieldNameExercise_Desc
        {
            get
            {
                return @"Exercise Desc";
            }
        }

        /// <summary>
        /// Ordinal 3. It is written independently of ordinals 1 and 2; nothing here builds this
        /// value from the two description columns.
        /// </summary>
        public string EquipmentExcerciseDesc
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }

            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsEquipmentExcerciseDescNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetEquipmentExcerciseDescNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Unlike the two description names before it, this one has no space and matches the
        /// property name letter for letter.
        /// </summary>
        public static string FieldNameEquipmentExcerciseDesc
        {
            get
            {
                return @"EquipmentExcerciseDesc";
            }
        }
    }

    /// <summary>
    /// Typed wrapper over an Ath_WorkDistanceUOM row: an int key at 0, a string at 1 and an int
    /// class key at 2. GetAth_UOMclassesRow reaches the related class row.
    /// </summary>
    public class Ath_WorkDistanceUOMRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal Ath_WorkDistanceUOMRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Null unless the row passes the name check for "Ath_WorkDistanceUOM".
        /// </summary>
        public static Ath_WorkDistanceUOMRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "Ath_WorkDistanceUOM"))
            {
                return null;
            }
            return new Ath_WorkDistanceUOMRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return @"Ath_WorkDistanceUOM";
            }
        }

        /// <summary>
        /// Ordinal 0, unboxed to int. A boxed value of any other numeric type throws
        /// InvalidCastException.
        /// </summary>
        public int UOMKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsUOMKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetUOMKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameUOMKey
        {
            get
            {
                return @"UOMKey";
            }
        }

        /// <summary>
        /// Ordinal 1. The field name and the property name are identical, so either spelling works
        /// for lookups by name.
        /// </summary>
        public string UOMDesc
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameUOMDesc
        {
            get
            {
                return @"UOMDesc";
            }
        }

        /// <summary>
        /// Ordinal 2 holds the class key as a plain int. Writing it stores the number only; it does
        /// not go through GetAth_UOMclassesRow.
        /// </summary>
        public int UOMClassKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }

            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsUOMClassKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetUOMClassKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameUOMClassKey
        {
            get
            {
                return @"UOMClassKey";
            }
        }

        /// <summary>
        /// Follows the relation "Ath_UOMclasses - Ath_WorkDistanceUOM" to the parent row. It
        /// returns null when GetParentRow gives none, and otherwise a fresh wrapper built without
        /// Obj's name check.
        /// </summary>
        public Ath_UOMclassesRow GetAth_UOMclassesRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Ath_UOMclasses - Ath_WorkDistanceUOM");
            return ((parentRow == null) ? null : new Ath_UOMclassesRow(parentRow));
        }
    }

    /// <summary>
    /// Typed wrapper over an AthleteDietStages row with seven columns. Ordinals 0 to 2 are int
    /// keys, 3 and 4 are DateTime, 5 is a bool and 6 is a string. GetAthletesRow reaches the
    /// related Athletes row.
    /// </summary>
    public class AthleteDietStagesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal AthleteDietStagesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Null unless the row passes the name check for "AthleteDietStages".
        /// </summary>
        public static AthleteDietStagesRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "AthleteDietStages"))
            {
                return null;
            }
            return new AthleteDietStagesRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return @"AthleteDietStages";
            }
        }

        /// <summary>
        /// Ordinal 0, the row's own key.
        /// </summary>
        public int AthleteDietStageKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsAthleteDietStageKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetAthleteDietStageKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteDietStageKey
        {
            get
            {
                return @"AthleteDietStageKey";
            }
        }

        /// <summary>
        /// Ordinal 1 links to the parent used by GetAthletesRow. It is read and written as a plain
        /// int with no lookup.
        /// </summary>
        public int AthleteKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteKey
        {
            get
            {
                return @"AthleteKey";
            }
        }

        /// <summary>
        /// Ordinal 2 here, whereas Ath_dietstagesRow keeps a column of the same name at ordinal 0.
        /// Ordinals cannot be copied from one class to another.
        /// </summary>
        public int DietStageKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }

            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsDietStageKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetDietStageKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameDietStageKey
        {
            get
            {
                return @"DietStageKey";
            }
        }

        /// <summary>
        /// Ordinal 3. DateTime is a value type, so the cast unboxes and needs the stored value to
        /// be exactly a boxed System.DateTime.
        /// </summary>
        public System.DateTime StartDate
        {
            get
            {
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(3)));
            }

            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsStartDateNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetStartDateNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameStartDate
        {
            get
            {
                return @"StartDate";
            }
        }

        /// <summary>
        /// Ordinal 4. The setter stores the value as given and makes no comparison with StartDate,
        /// so an end before the start is not rejected here.
        /// </summary>
        public System.DateTime EndDate
        {
            get
            {
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(4)));
            }

            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsEndDateNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetEndDateNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameEndDate
        {
            get
            {
                return @"EndDate";
            }
        }

        /// <summary>
        /// Ordinal 5. Because bool has only two values, a null flag is neither true nor false;
        /// IsActiveFlagNull is the way to detect it.
        /// </summary>
        public bool ActiveFlag
        {
            get
            {
                return ((bool)(_c1DataRow.GetFieldValueNotNull(5)));
            }

            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Stores null through SetFieldValueNull, which the bool setter cannot do.
        /// </summary>
        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return @"ActiveFlag";
            }
        }

        /// <summary>
        /// Ordinal 6, the last column. A string, so a null from the row passes through the cast.
        /// </summary>
        public string Notes
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
            }

            set
            {
                _c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsNotesNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetNotesNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameNotes
        {
            get
            {
                return @"Notes";
            }
        }

        /// <summary>
        /// Follows the relation "Athletes - AthleteDietStages". It returns null when GetParentRow
        /// gives none, and otherwise a new wrapper built with the internal constructor.
        /// </summary>
        public AthletesRow GetAthletesRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Athletes - AthleteDietStages");
            return ((parentRow == null) ? null : new AthletesRow(parentRow));
        }
    }

    /// <summary>
    /// Typed wrapper over an Ath_dietstages row: int columns at ordinals 0, 1 and 3 and a string at
    /// 2. It offers no navigation method.
    /// </summary>
    public class Ath_dietstagesRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal Ath_dietstagesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Null unless the row passes the name check for "Ath_dietstages". The null test runs first
        /// so the check is never called on a null row.
        /// </summary>
        public static Ath_dietstagesRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "Ath_dietstages"))
            {
                return null;
            }
            return new Ath_dietstagesRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return @"Ath_dietstages";
            }
        }

        /// <summary>
        /// Ordinal 0 here, against ordinal 2 in AthleteDietStagesRow. A column with the same name
        /// does not share its position between the two classes.
        /// </summary>
        public int DietStageKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsDietStageKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetDietStageKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameDietStageKey
        {
            get
            {
                return @"DietStageKey";
            }
        }

        /// <summary>
        /// Ordinal 1, an int read by unboxing and written by boxing.
        /// </summary>
        public int DietKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsDietKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetDietKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameDietKey
        {
            get
            {
                return @"DietKey";
            }
        }

        /// <summary>
        /// Ordinal 2, a string. The field name below differs from the property name.
        /// </summary>
        public string Diet_Stage
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }

            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsDiet_StageNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetDiet_StageNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Stored with a space, "Diet Stage". Lookups by name must use this string.
        /// </summary>
        public static string FieldNameDiet_Stage
        {
            get
            {
                return @"Diet Stage";
            }
        }

        /// <summary>
        /// Ordinal 3, an int. The setter takes any int, zero and negative numbers included, with no
        /// range check here.
        /// </summary>
        public int StageNo
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
            }

            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsStageNoNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetStageNoNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameStageNo
        {
            get
            {
                return @"StageNo";
            }
        }
    }

    /// <summary>
    /// Typed wrapper over a TestGroupSubjects row with six columns: int key at 0, bool at 1, int
    /// keys at 2 and 3, DateTime at 4 and int at 5. GetAthletesRow reaches the related Athletes
    /// row.
    /// </summary>
    public class TestGroupSubjectsRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal TestGroupSubjectsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Null unless the row passes the name check for "TestGroupSubjects".
        /// </summary>
        public static TestGroupSubjectsRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "TestGroupSubjects"))
            {
                return null;
            }
            return new TestGroupSubjectsRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return @"TestGroupSubjects";
            }
        }

        /// <summary>
        /// Ordinal 0, the row's own key.
        /// </summary>
        public int TestGroupSubjectKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsTestGroupSubjectKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetTestGroupSubjectKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameTestGroupSubjectKey
        {
            get
            {
                return @"TestGroupSubjectKey";
            }
        }

        /// <summary>
        /// Ordinal 1 here, against ordinal 5 for the column of the same name in
        /// AthleteDietStagesRow.
        /// </summary>
        public bool ActiveFlag
        {
            get
            {
                return ((bool)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return @"ActiveFlag";
            }
        }

        /// <summary>
        /// Ordinal 2. The value is stored as a plain int, and nothing in this class checks it
        /// against an Ath_StudyTestGroups row.
        /// </summary>
        public int StudyTestGroupKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }

            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsStudyTestGroupKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetStudyTestGroupKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameStudyTestGroupKey
        {
            get
            {
                return @"StudyTestGroupKey";
            }
        }

        /// <summary>
        /// Ordinal 3 holds the athlete key that GetAthletesRow's relation links to the parent.
        /// </summary>
        public int AthleteKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
            }

            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameAthleteKey
        {
            get
            {
                return @"AthleteKey";
            }
        }

        /// <summary>
        /// Ordinal 4, unboxed as DateTime. Any other boxed type throws InvalidCastException on
        /// read.
        /// </summary>
        public System.DateTime StartDate
        {
            get
            {
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(4)));
            }

            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsStartDateNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetStartDateNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameStartDate
        {
            get
            {
                return @"StartDate";
            }
        }

        /// <summary>
        /// Ordinal 5, the last column. It is written independently of StudyTestGroupKey; nothing
        /// here keeps the two consistent.
        /// </summary>
        public int StudyKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
            }

            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsStudyKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetStudyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameStudyKey
        {
            get
            {
                return @"StudyKey";
            }
        }

        /// <summary>
        /// Follows the relation "Athletes - TestGroupSubjects". It returns null when GetParentRow
        /// gives none, and otherwise a fresh wrapper made without Obj's name check.
        /// </summary>
        public AthletesRow GetAthletesRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Athletes - TestGroupSubjects");
            return ((parentRow == null) ? null : new AthletesRow(parentRow));
        }
    }

    /// <summary>
    /// Typed wrapper over an Ath_StudyTestGroups row: int keys at ordinals 0 and 1 and strings at 2
    /// to 4. It offers no navigation method.
    /// </summary>
    public class Ath_StudyTestGroupsRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal Ath_StudyTestGroupsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Null unless the row passes the name check for "Ath_StudyTestGroups".
        /// </summary>
        public static Ath_StudyTestGroupsRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "Ath_StudyTestGroups"))
            {
                return null;
            }
            return new Ath_StudyTestGroupsRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return @"Ath_StudyTestGroups";
            }
        }

        /// <summary>
        /// Ordinal 0, the row's own key.
        /// </summary>
        public int StudyTestGroupKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsStudyTestGroupKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetStudyTestGroupKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameStudyTestGroupKey
        {
            get
            {
                return @"StudyTestGroupKey";
            }
        }

        /// <summary>
        /// Ordinal 1. This class places StudyKey second, while TestGroupSubjectsRow places it at
        /// ordinal 5.
        /// </summary>
        public int StudyKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsStudyKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetStudyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameStudyKey
        {
            get
            {
                return @"StudyKey";
            }
        }

        /// <summary>
        /// Ordinal 2, a string that passes null through the cast.
        /// </summary>
        public string StudyName
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }

            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsStudyNameNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetStudyNameNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameStudyName
        {
            get
            {
                return @"StudyName";
            }
        }

        /// <summary>
        /// Ordinal 3, a string written as given.
        /// </summary>
        public string TestGroupName
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }

            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsTestGroupNameNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetTestGroupNameNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameTestGroupName
        {
            get
            {
                return @"TestGroupName";
            }
        }

        /// <summary>
        /// Ordinal 4. The setter stores whatever string it gets; nothing here derives it from
        /// StudyName and TestGroupName or keeps it in step with them.
        /// </summary>
        public string Study_TestGroup_Name
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }

            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsStudy_TestGroup_NameNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetStudy_TestGroup_NameNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Stored with spaces, "Study TestGroup Name", where the property uses underscores.
        /// </summary>
        public static string FieldNameStudy_TestGroup_Name
        {
            get
            {
                return @"Study TestGroup Name";
            }
        }
    }

    /// <summary>
    /// Typed wrapper over an AthleteJournal row with five columns: int key at 0, string title at 1,
    /// int athlete key at 2, string notes at 3 and DateTime at 4. GetAthletesRow reaches the
    /// related Athletes row.
    /// </summary>
    public class AthleteJournalRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal AthleteJournalRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Null unless the row passes the name check for "AthleteJournal". The null test runs first
        /// so the check is never called on a null row.
        /// </summary>
        public static AthleteJournalRow Obj(C1.Data.C1DataRow row)
        {
            if ((row == null) || !row.CheckFullRowsetName("ds_athlete_config", "AthleteJournal"))
            {
                return null;
            }
            return new AthleteJournalRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return @"AthleteJournal";
            }
        }

        /// <summary>
        /// Ordinal 0, the row's own key.
        /// </summary>
        public int AthleteJournalKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }

            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsAthleteJournalKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetAthleteJournalKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteJournalKey
        {
            get
            {
                return @"AthleteJournalKey";
            }
        }

        /// <summary>
        /// Ordinal 1, a string written as given, with no length or empty check here.
        /// </summary>
        public string JournalTitle
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }

            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsJournalTitleNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetJournalTitleNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameJournalTitle
        {
            get
            {
                return @"JournalTitle";
            }
        }

        /// <summary>
        /// Ordinal 2 here, unlike the other classes that carry an AthleteKey, which use ordinal 1
        /// or 3. Each class has its own ordinal.
        /// </summary>
        public int AthleteKey
        {
            get
            {
                return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
            }

            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameAthleteKey
        {
            get
            {
                return @"AthleteKey";
            }
        }

        /// <summary>
        /// Ordinal 3, a string that passes null through the cast.
        /// </summary>
        public string JournalNotes
        {
            get
            {
                return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
            }

            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsJournalNotesNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetJournalNotesNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameJournalNotes
        {
            get
            {
                return @"JournalNotes";
            }
        }

        /// <summary>
        /// Ordinal 4, unboxed as DateTime. It is the last column, so the highest index this class
        /// uses is 4.
        /// </summary>
        public System.DateTime JournalDate
        {
            get
            {
                return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(4)));
            }

            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsJournalDateNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetJournalDateNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameJournalDate
        {
            get
            {
                return @"JournalDate";
            }
        }

        /// <summary>
        /// Follows the relation "Athletes - AthleteJournal". It returns null when GetParentRow
        /// gives none, and otherwise a new wrapper built with the internal constructor.
        /// </summary>
        public AthletesRow GetAthletesRow()
        {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Athletes - AthleteJournal");
            return ((parentRow == null) ? null : new AthletesRow(parentRow));
        }
    }
}
