/*
 * Wraps rows of two rowsets in the ds_research_WO_drug dataset, Research_data_workoutpower and
 * Research_data_drugs, behind typed properties. Each class holds one underlying data row and reads
 * or writes its columns by ordinal position, casting the stored object to the property's declared
 * type. Is…Null and Set…Null pairs handle nulls, and static properties return the table and column
 * names as text. Callers outside the assembly get a wrapper through Obj, which gives null unless
 * the row belongs to the expected dataset and rowset. GetResearch_Ath_infoRow follows a named
 * relation up to the athlete parent row and wraps it.
 */
namespace caltero.DataObjects.ds_research_WO_drug
{
    #region Research_data_workoutpower

    /// <summary>
    /// Typed datarow for the 'Research_data_workoutpower' relation.
    /// </summary>
    public class Research_data_workoutpowerRow
    {
        /// <summary>
        /// The one row every accessor reads and writes; only the constructor assigns it, so a
        /// wrapper stays bound to the row it was made with.
        /// </summary>
        private global::C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal, so code in this assembly can wrap a row without the rowset-name check that Obj
        /// applies; the argument is stored as given, with no null test.
        /// </summary>
        internal Research_data_workoutpowerRow(global::C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }

        /// <summary>
        /// Gives null both for a null row and for a row of another dataset or rowset, so callers
        /// must check the result before using it; a row of the ds_research_WO_supplement workout
        /// rowset, which has the same columns, is turned away here.
        /// </summary>
        public static Research_data_workoutpowerRow Obj(global::C1.Data.C1DataRow aRow)
        {
            // add typesafe rowset name checking since this class and     
            // another class share the same columns and table names
            if ((null == aRow) 
            ||(!aRow.CheckFullRowsetName("ds_research_WO_drug", "Research_data_workoutpower")))
            {
                return null;
            }
            // Each call builds a new wrapper, so two calls on one row give two objects that share
            // the same underlying row.
            return new Research_data_workoutpowerRow(aRow);
        }

        /// <summary>
        /// Returns the wrapped row itself, for operations the typed members do not cover; it is the
        /// same object the accessors use.
        /// </summary>
        public global::C1.Data.C1DataRow Row
        {
            get { return this._c1DataRow; }
        }

        /// <summary>
        /// Static so the name is available without a row; it is the same rowset name that Obj
        /// checks.
        /// </summary>
        public static string TableViewName
        {
            get { return "Research_data_workoutpower";}
        }

        /// <summary>
        /// Every accessor in this class addresses its column by ordinal, 0 through 12, so these
        /// members must follow the rowset's column order; inserting a column would shift every
        /// index after it. The getter unboxes with an int cast, which succeeds only on a boxed
        /// Int32.
        /// </summary>
        public int AthleteKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Tests the same ordinal as AthleteKey; the getter, setter and both null methods for one
        /// column must all use the same index.
        /// </summary>
        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Needed because the typed setter takes an int, a value type that cannot carry null.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Returns the column name as text, for code that finds columns by name rather than by
        /// ordinal.
        /// </summary>
        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }
        
        /// <summary>
        /// Column 1, read and written the same way as AthleteKey.
        /// </summary>
        public int WOEventKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsWOEventKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetWOEventKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameWOEventKey
        {
            get { return "WOEventKey";}
        }
        
        /// <summary>
        /// Column 2; the string cast succeeds only when the stored object is a string.
        /// </summary>
        public string AthleteName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameAthleteName
        {
            get { return "AthleteName";}
        }
        
        /// <summary>
        /// Columns 3 to 7 are all unboxed as int, so each stored value must be a boxed Int32; a
        /// boxed long or decimal in any of them makes its getter throw InvalidCastException.
        /// </summary>
        public int Sum_Load
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsSum_LoadNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetSum_LoadNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameSum_Load
        {
            get { return "Sum_Load";}
        }
        
        public int Sum_Reps
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsSum_RepsNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetSum_RepsNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameSum_Reps
        {
            get { return "Sum_Reps";}
        }
        
        public int Sum_WorkVolume
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsSum_WorkVolumeNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetSum_WorkVolumeNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameSum_WorkVolume
        {
            get { return "Sum_WorkVolume";}
        }
        
        public int Avg_Rest
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        public bool IsAvg_RestNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetAvg_RestNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameAvg_Rest
        {
            get { return "Avg_Rest";}
        }
        
        public int Avg_BPMdif
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
            set { _c1DataRow.SetFieldValue(7, value); }
        }

        public bool IsAvg_BPMdifNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }

        public void SetAvg_BPMdifNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameAvg_BPMdif
        {
            get { return "Avg_BPMdif";}
        }
        
        /// <summary>
        /// Column 8 is the only double among the workout figures; the unbox must match exactly, so
        /// a boxed int stored here would throw even though an int converts to double without loss.
        /// </summary>
        public double Sum_Power
        {
            get { return (double)_c1DataRow.GetFieldValueNotNull(8); }
            set { _c1DataRow.SetFieldValue(8, value); }
        }

        public bool IsSum_PowerNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }

        public void SetSum_PowerNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }

        public static string FieldNameSum_Power
        {
            get { return "Sum_Power";}
        }
        
        /// <summary>
        /// Column 9 is unboxed as float (System.Single); a boxed double here throws
        /// InvalidCastException, although the same value would convert to float if it were unboxed
        /// as double first.
        /// </summary>
        public float Factor
        {
            get { return (float)_c1DataRow.GetFieldValueNotNull(9); }
            set { _c1DataRow.SetFieldValue(9, value); }
        }

        public bool IsFactorNull()
        {
            return _c1DataRow.IsFieldValueNull(9);
        }

        public void SetFactorNull()
        {
            _c1DataRow.SetFieldValueNull(9);
        }

        public static string FieldNameFactor
        {
            get { return "Factor";}
        }
        
        /// <summary>
        /// Column 10, a string read like AthleteName.
        /// </summary>
        public string WOPlanTitle
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(10); }
            set { _c1DataRow.SetFieldValue(10, value); }
        }

        public bool IsWOPlanTitleNull()
        {
            return _c1DataRow.IsFieldValueNull(10);
        }

        public void SetWOPlanTitleNull()
        {
            _c1DataRow.SetFieldValueNull(10);
        }

        public static string FieldNameWOPlanTitle
        {
            get { return "WOPlanTitle";}
        }
        
        /// <summary>
        /// Column 11, unboxed as DateTime; IsWorkout_Date_FromNull lets a caller test the column
        /// before reading it.
        /// </summary>
        public System.DateTime Workout_Date_From
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(11); }
            set { _c1DataRow.SetFieldValue(11, value); }
        }

        public bool IsWorkout_Date_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(11);
        }

        public void SetWorkout_Date_FromNull()
        {
            _c1DataRow.SetFieldValueNull(11);
        }

        /// <summary>
        /// The returned name has spaces where the property name has underscores, so lookups by name
        /// need this string, not the property name.
        /// </summary>
        public static string FieldNameWorkout_Date_From
        {
            get { return "Workout Date From";}
        }
        
        /// <summary>
        /// Column 12, the last ordinal in this class.
        /// </summary>
        public System.DateTime Workout_Date_To
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(12); }
            set { _c1DataRow.SetFieldValue(12, value); }
        }

        public bool IsWorkout_Date_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(12);
        }

        public void SetWorkout_Date_ToNull()
        {
            _c1DataRow.SetFieldValueNull(12);
        }

        public static string FieldNameWorkout_Date_To
        {
            get { return "Workout Date To";}
        }
        
        // If a row is a child of another, this will return the parent row.
        // The relation named must be set at design time for this to work.
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // The relation name must match the defined relation exactly, including the spaces
            // around the hyphen.
            global::C1.Data.C1DataRow aRow = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_workoutpower");
            // A missing parent is passed on as null instead of being wrapped.
            if (null == aRow) return null;
            // The parent row is wrapped directly with new, with no rowset-name check.
            return new Research_Ath_infoRow(aRow);
        }
    }

    #endregion Research_data_workoutpower
    #region Research_data_drugs

    /// <summary>
    /// Typed datarow for the 'Research_data_drugs' relation.
    /// </summary>
    public class Research_data_drugsRow
    {
        /// <summary>
        /// The row all Research_data_drugs accessors address; only the constructor assigns it.
        /// </summary>
        private global::C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal like the workout wrapper's constructor; callers outside the assembly go through
        /// Obj.
        /// </summary>
        internal Research_data_drugsRow(global::C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }

        /// <summary>
        /// Accepts only rows of Research_data_drugs in ds_research_WO_drug; a null row and every
        /// other row give null.
        /// </summary>
        public static Research_data_drugsRow Obj(global::C1.Data.C1DataRow aRow)
        {
            // add typesafe rowset name checking since this class and     
            // another class share the same columns and table names
            if ((null == aRow) 
            ||(!aRow.CheckFullRowsetName("ds_research_WO_drug", "Research_data_drugs")))
            {
                return null;
            }
            return new Research_data_drugsRow(aRow);
        }

        public global::C1.Data.C1DataRow Row
        {
            get { return this._c1DataRow; }
        }

        /// <summary>
        /// Matches the rowset name passed to CheckFullRowsetName in Obj.
        /// </summary>
        public static string TableViewName
        {
            get { return "Research_data_drugs";}
        }

        /// <summary>
        /// Ordinals 0 to 9 here run AthleteKey, SupplementEventKey, SupplementKey, AthleteName, the
        /// two intake dates, SupplementPlanName, DrugName, Sum_ServingAmount and UOMDesc; the
        /// supplement rowset of the other dataset puts its dates at 7 and 8, so indexes cannot be
        /// copied between the two classes.
        /// </summary>
        public int AthleteKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Sets column 0 to null, which the int setter above cannot do.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }
        
        public int SupplementEventKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsSupplementEventKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetSupplementEventKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameSupplementEventKey
        {
            get { return "SupplementEventKey";}
        }
        
        /// <summary>
        /// Column 2, another int key unboxed the same way.
        /// </summary>
        public int SupplementKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsSupplementKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        public void SetSupplementKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameSupplementKey
        {
            get { return "SupplementKey";}
        }
        
        public string AthleteName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameAthleteName
        {
            get { return "AthleteName";}
        }
        
        /// <summary>
        /// Column 4, unboxed as DateTime, so the stored object must be a boxed DateTime.
        /// </summary>
        public System.DateTime Intake_Date_From
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsIntake_Date_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetIntake_Date_FromNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// The column name is spaced, unlike the underscored property name.
        /// </summary>
        public static string FieldNameIntake_Date_From
        {
            get { return "Intake Date From";}
        }
        
        /// <summary>
        /// Column 5, the second intake date, also unboxed as DateTime.
        /// </summary>
        public System.DateTime Intake_Date_To
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsIntake_Date_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetIntake_Date_ToNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameIntake_Date_To
        {
            get { return "Intake Date To";}
        }
        
        public string SupplementPlanName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        public bool IsSupplementPlanNameNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetSupplementPlanNameNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameSupplementPlanName
        {
            get { return "SupplementPlanName";}
        }
        
        /// <summary>
        /// Column 7, a string; the supplement rowset of the other dataset has no DrugName and holds
        /// SupplementName at ordinal 9 instead.
        /// </summary>
        public string DrugName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(7); }
            set { _c1DataRow.SetFieldValue(7, value); }
        }

        public bool IsDrugNameNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }

        public void SetDrugNameNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameDrugName
        {
            get { return "DrugName";}
        }
        
        /// <summary>
        /// Column 8, unboxed as double, so a boxed float or int here would throw.
        /// </summary>
        public double Sum_ServingAmount
        {
            get { return (double)_c1DataRow.GetFieldValueNotNull(8); }
            set { _c1DataRow.SetFieldValue(8, value); }
        }

        public bool IsSum_ServingAmountNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }

        public void SetSum_ServingAmountNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }

        public static string FieldNameSum_ServingAmount
        {
            get { return "Sum_ServingAmount";}
        }
        
        /// <summary>
        /// Column 9, the last ordinal in this class.
        /// </summary>
        public string UOMDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(9); }
            set { _c1DataRow.SetFieldValue(9, value); }
        }

        public bool IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(9);
        }

        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(9);
        }

        public static string FieldNameUOMDesc
        {
            get { return "UOMDesc";}
        }
        
        // If a row is a child of another, this will return the parent row.
        // The relation named must be set at design time for this to work.
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // Uses the drugs relation rather than the workout one, so each child rowset reaches
            // the athlete row through its own named relation.
            global::C1.Data.C1DataRow aRow = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_drugs");
            // No parent row gives null.
            if (null == aRow) return null;
            return new Research_Ath_infoRow(aRow);
        }
    }

    #endregion Research_data_drugs
}
