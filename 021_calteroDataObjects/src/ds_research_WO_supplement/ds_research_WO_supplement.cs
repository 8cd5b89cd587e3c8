/*
 * Defines typed wrappers for the ds_research_WO_supplement dataset: a workout rowset and a
 * supplement rowset, both children of the athlete rowset Research_Ath_info. Each wrapper holds one
 * data row and maps properties to column ordinals, casting stored objects to the declared type,
 * with Is…Null and Set…Null pairs and static name properties. Obj creates a wrapper only after
 * checking that the row belongs to this dataset and the named rowset, because the drug dataset
 * defines a workout rowset with the same name and columns. Navigation runs both ways over named
 * relations: child rows call GetParentRow to reach their athlete row, and the athlete row calls
 * GetChildRows and wraps every child in order.
 */
namespace caltero.DataObjects.ds_research_WO_supplement
{
    #region Research_data_workoutpower

    /// <summary>
    /// Typed datarow for the 'Research_data_workoutpower' relation.
    /// </summary>
    public class Research_data_workoutpowerRow
    {
        /// <summary>
        /// Holds the row for this wrapper; the constructor is the only place it is set.
        /// </summary>
        private global::C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal; Research_Ath_infoRow uses it to wrap child rows without rechecking their
        /// rowset name.
        /// </summary>
        internal Research_data_workoutpowerRow(global::C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }

        /// <summary>
        /// Rejects null and any row not in the Research_data_workoutpower rowset of
        /// ds_research_WO_supplement; the drug dataset's workout rowset has the same table name, so
        /// only the dataset part of the check tells them apart.
        /// </summary>
        public static Research_data_workoutpowerRow Obj(global::C1.Data.C1DataRow aRow)
        {
            // add typesafe rowset name checking since this class and     
            // another class share the same columns and table names
            if ((null == aRow) 
            ||(!aRow.CheckFullRowsetName("ds_research_WO_supplement", "Research_data_workoutpower")))
            {
                return null;
            }
            // A fresh wrapper is created on every call; wrappers are not cached.
            return new Research_data_workoutpowerRow(aRow);
        }

        /// <summary>
        /// The underlying row, shared with every accessor of this wrapper.
        /// </summary>
        public global::C1.Data.C1DataRow Row
        {
            get { return this._c1DataRow; }
        }

        /// <summary>
        /// Table name only; the dataset name that Obj also checks is not part of it.
        /// </summary>
        public static string TableViewName
        {
            get { return "Research_data_workoutpower";}
        }

        /// <summary>
        /// Ordinals 0 to 12 in this class follow the rowset's column order; the int cast unboxes
        /// and throws InvalidCastException unless the stored object is a boxed Int32.
        /// </summary>
        public int AthleteKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        /// <summary>
        /// Returns the null state of column 0 without reading its value.
        /// </summary>
        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Stores null in column 0, which the int-typed setter cannot express.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Column name as text, for access by name.
        /// </summary>
        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }
        
        /// <summary>
        /// Column 1, an int key handled like AthleteKey.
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
        /// Column 2; the cast requires a stored string.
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
        /// Columns 3 to 7 are int figures; each getter needs a boxed Int32, so these columns of the
        /// rowset must stay int for the casts to succeed.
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
        /// Column 8 is read as double; it needs an exact boxed Double, and a boxed Int32 would make
        /// the cast fail.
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
        /// Column 9 is unboxed as float: a value stored as a boxed double, such as 1.5 as Double,
        /// throws here instead of being narrowed to 1.5f.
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
        /// Column 10, a string.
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
        /// Columns 11 and 12 hold DateTime values whose names in the rowset contain spaces.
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
        /// Lookups by name must use this spaced name; the property name with underscores is not the
        /// column name.
        /// </summary>
        public static string FieldNameWorkout_Date_From
        {
            get { return "Workout Date From";}
        }
        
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

        /// <summary>
        /// Last column name of this rowset, also spaced.
        /// </summary>
        public static string FieldNameWorkout_Date_To
        {
            get { return "Workout Date To";}
        }
        
        // If a row is a child of another, this will return the parent row.
        // The relation named must be set at design time for this to work.
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // The same relation string that
            // RelationNameResearch_Ath_info___Research_data_workoutpower returns; the two must
            // stay equal for parent and child navigation to agree.
            global::C1.Data.C1DataRow aRow = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_workoutpower");
            // A null parent row is returned as null, not wrapped.
            if (null == aRow) return null;
            // Wraps the parent with the athlete class of this namespace through its internal
            // constructor, bypassing its Obj check.
            return new Research_Ath_infoRow(aRow);
        }
    }

    #endregion Research_data_workoutpower
    #region Research_data_supplement

    /// <summary>
    /// Typed datarow for the 'Research_data_supplement' relation.
    /// </summary>
    public class Research_data_supplementRow
    {
        /// <summary>
        /// Row for the supplement wrapper; set once, in the constructor.
        /// </summary>
        private global::C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal so the athlete wrapper's child lookup can build these directly.
        /// </summary>
        internal Research_data_supplementRow(global::C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }

        /// <summary>
        /// Null for a null row or for any row outside Research_data_supplement in
        /// ds_research_WO_supplement.
        /// </summary>
        public static Research_data_supplementRow Obj(global::C1.Data.C1DataRow aRow)
        {
            // add typesafe rowset name checking since this class and     
            // another class share the same columns and table names
            if ((null == aRow) 
            ||(!aRow.CheckFullRowsetName("ds_research_WO_supplement", "Research_data_supplement")))
            {
                return null;
            }
            return new Research_data_supplementRow(aRow);
        }

        public global::C1.Data.C1DataRow Row
        {
            get { return this._c1DataRow; }
        }

        public static string TableViewName
        {
            // The rowset name also passed to CheckFullRowsetName in Obj.
            get { return "Research_data_supplement";}
        }

        /// <summary>
        /// Ordinals run 0 to 9; the first four columns line up with the drugs rowset of the other
        /// dataset, but from ordinal 4 on the order differs, with the intake dates at 7 and 8 here
        /// but at 4 and 5 there.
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
        /// The only way to store null in column 0 through the typed members.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }
        
        /// <summary>
        /// Column 1, an int key.
        /// </summary>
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
        /// Column 2, an int key.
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
        /// Column 4 holds a string here, whereas ordinal 4 in the drugs rowset holds a DateTime.
        /// </summary>
        public string SupplementPlanName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsSupplementPlanNameNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        public void SetSupplementPlanNameNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameSupplementPlanName
        {
            get { return "SupplementPlanName";}
        }
        
        /// <summary>
        /// Column 5, unboxed as double; a boxed float or int throws InvalidCastException.
        /// </summary>
        public double Sum_ServingAmount
        {
            get { return (double)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsSum_ServingAmountNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        public void SetSum_ServingAmountNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameSum_ServingAmount
        {
            get { return "Sum_ServingAmount";}
        }
        
        /// <summary>
        /// Column 6, a string.
        /// </summary>
        public string UOMDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        public bool IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameUOMDesc
        {
            get { return "UOMDesc";}
        }
        
        /// <summary>
        /// Column 7, unboxed as DateTime.
        /// </summary>
        public System.DateTime Intake_Date_From
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(7); }
            set { _c1DataRow.SetFieldValue(7, value); }
        }

        public bool IsIntake_Date_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }

        public void SetIntake_Date_FromNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameIntake_Date_From
        {
            get { return "Intake Date From";}
        }
        
        /// <summary>
        /// Column 8, unboxed as DateTime like column 7.
        /// </summary>
        public System.DateTime Intake_Date_To
        {
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(8); }
            set { _c1DataRow.SetFieldValue(8, value); }
        }

        public bool IsIntake_Date_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }

        public void SetIntake_Date_ToNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }

        public static string FieldNameIntake_Date_To
        {
            get { return "Intake Date To";}
        }
        
        /// <summary>
        /// Column 9, the last ordinal in this class, a string.
        /// </summary>
        public string SupplementName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(9); }
            set { _c1DataRow.SetFieldValue(9, value); }
        }

        public bool IsSupplementNameNull()
        {
            return _c1DataRow.IsFieldValueNull(9);
        }

        public void SetSupplementNameNull()
        {
            _c1DataRow.SetFieldValueNull(9);
        }

        public static string FieldNameSupplementName
        {
            get { return "SupplementName";}
        }
        
        // If a row is a child of another, this will return the parent row.
        // The relation named must be set at design time for this to work.
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // Follows the supplement relation, separate from the one the workout rows use to reach
            // the same athlete rowset.
            global::C1.Data.C1DataRow aRow = this._c1DataRow.GetParentRow("Research_Ath_info - Research_data_supplement");
            // Passes a null parent through as null.
            if (null == aRow) return null;
            return new Research_Ath_infoRow(aRow);
        }
    }

    #endregion Research_data_supplement

    #region Research_Ath_info
    
    /// <summary>
    /// Typed datarow for the 'Research_Ath_info' relation.
    /// </summary>
    public class Research_Ath_infoRow
    {
        /// <summary>
        /// Row of the Research_Ath_info rowset; both child lookups start from it.
        /// </summary>
        private global::C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal; the child wrappers' GetResearch_Ath_infoRow methods call it directly, skipping
        /// the rowset-name check.
        /// </summary>
        internal Research_Ath_infoRow(global::C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }

        /// <summary>
        /// Null for a null row or for any row other than Research_Ath_info in
        /// ds_research_WO_supplement.
        /// </summary>
        public static Research_Ath_infoRow Obj(global::C1.Data.C1DataRow aRow)
        {
            // add typesafe rowset name checking since this class and     
            // another class share the same columns and table names
            if ((null == aRow) 
            ||(!aRow.CheckFullRowsetName("ds_research_WO_supplement", "Research_Ath_info")))
            {
                return null;
            }
            return new Research_Ath_infoRow(aRow);
        }

        public global::C1.Data.C1DataRow Row
        {
            get { return this._c1DataRow; }
        }

        public static string TableViewName
        {
            get { return "Research_Ath_info";}
        }

        /// <summary>
        /// Column 0; this class maps only two columns, 0 and 1.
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

        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }
        
        /// <summary>
        /// Column 1; the cast needs a stored string.
        /// </summary>
        public string AthleteName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteName
        {
            get { return "AthleteName";}
        }

        /// <summary>
        /// Turns every child row under the workout relation into a typed wrapper, keeping the order
        /// in which GetChildRows returns them.
        /// </summary>
        public Research_data_workoutpowerRow[] GetResearch_data_workoutpowerRows()
        {
            global::C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_workoutpower");
            // When the relation yields no rows, count is 0 and the loop is skipped, so an empty
            // array comes back rather than null.
            int count = rows.Length;
            // count is an array length, so it is never negative and the uint cast keeps its value:
            // 3 child rows give a 3-element array filled at indexes 0, 1 and 2.
            Research_data_workoutpowerRow[] typedRows 
                = new Research_data_workoutpowerRow[(uint)count];
            for (int n=0; n<count; n++)
            {
                // Built with the internal constructor, so no rowset-name check is made on the
                // children.
                typedRows[n] = new Research_data_workoutpowerRow(rows[n]);
            }
            return typedRows;
        }

        /// <summary>
        /// Returns the relation string used by GetResearch_data_workoutpowerRows and by the workout
        /// wrapper's GetResearch_Ath_infoRow; the property name renders ' - ' as three underscores.
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_data_workoutpower
        {
            get { return "Research_Ath_info - Research_data_workoutpower";}
        }

        /// <summary>
        /// Same pattern as the workout lookup, over the supplement relation; zero children give an
        /// empty array.
        /// </summary>
        public Research_data_supplementRow[] GetResearch_data_supplementRows()
        {
            global::C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("Research_Ath_info - Research_data_supplement");
            int count = rows.Length;
            // Sized from the child count before filling, so the loop sets every slot.
            Research_data_supplementRow[] typedRows 
                = new Research_data_supplementRow[(uint)count];
            for (int n=0; n<count; n++)
            {
                // Each child keeps its position from GetChildRows.
                typedRows[n] = new Research_data_supplementRow(rows[n]);
            }
            return typedRows;
        }

        /// <summary>
        /// Relation string shared with GetResearch_data_supplementRows and the supplement wrapper's
        /// parent lookup; a change to one must reach all three.
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_data_supplement
        {
            get { return "Research_Ath_info - Research_data_supplement";}
        }
    }

    #endregion Research_Ath_info
}
