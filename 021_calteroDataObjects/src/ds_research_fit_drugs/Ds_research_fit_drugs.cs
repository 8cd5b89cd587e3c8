namespace caltero.DataObjects.ds_research_fit_drugs
{
    // DataRow View of Research_Data_FitnessScore

    /// <summary>
    /// DataRow view of Research_Data_FitnessScore.
    /// </summary>
    public class Research_Data_FitnessScoreRow
    {
        /// <summary>
        /// The row wrapped by this fitness score view of ds_research_fit_drugs.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        ///Access to raw C1.Data.C1DataRow.
        /// </summary>
        internal Research_Data_FitnessScoreRow(C1.Data.C1DataRow c1DataRow)
        {
            // Unchecked; the row must come from Research_Data_FitnessScore, or the indexes below
            // will not line up.
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Factory construct to link to C1.Data.C1DataRow.
        /// </summary>
        public static Research_Data_FitnessScoreRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // A null input returns null.
            if (c1DataRow == null) return null;
            // Matches only the ds_research_fit_drugs dataset, so a fitness score row from
            // ds_research_fit_food returns null here even though its columns line up.
            if (c1DataRow.CheckFullRowsetName("ds_research_fit_drugs", "Research_Data_FitnessScore"))
                return new Research_Data_FitnessScoreRow(c1DataRow);

            // A mismatched rowset also returns null.
            return null;
        }

        /// <summary>
        ///Access to raw C1.Data.C1DataRow (for extensibility).
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow;}
        }

        /// <summary>
        /// Returns "Research_Data_FitnessScore".
        /// </summary>
        public static string TableViewName
        {
            get { return "Research_Data_FitnessScore";}
        }

        /// <summary>
        /// Adapter for column AthleteKey.
        /// </summary>
        public int AthleteKey
        {
            // Index 0 holds AthleteKey; the cast to int has no null path, so check
            // IsAthleteKeyNull first.
            get { return (int) _c1DataRow.GetFieldValueNotNull(0);}
            set { _c1DataRow.SetFieldValue(0, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
               
        /// <summary>
        /// Return field name "AthleteKey".
        /// </summary>
        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }

        /// <summary>
        /// Adapter for column ConditionPlanKey.
        /// </summary>
        public int ConditionPlanKey
        {
            // Index 1 holds ConditionPlanKey.
            get { return (int) _c1DataRow.GetFieldValueNotNull(1);}
            set { _c1DataRow.SetFieldValue(1, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsConditionPlanKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetConditionPlanKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
               
        /// <summary>
        /// Return field name "ConditionPlanKey".
        /// </summary>
        public static string FieldNameConditionPlanKey
        {
            get { return "ConditionPlanKey";}
        }

        /// <summary>
        /// Adapter for column ConditionEventKey.
        /// </summary>
        public int ConditionEventKey
        {
            // Index 2 holds ConditionEventKey.
            get { return (int) _c1DataRow.GetFieldValueNotNull(2);}
            set { _c1DataRow.SetFieldValue(2, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsConditionEventKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetConditionEventKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
               
        /// <summary>
        /// Return field name "ConditionEventKey".
        /// </summary>
        public static string FieldNameConditionEventKey
        {
            get { return "ConditionEventKey";}
        }

        /// <summary>
        /// Adapter for column AthleteName.
        /// </summary>
        public string AthleteName
        {
            // Index 3 holds AthleteName; check IsAthleteNameNull first.
            get { return (string) _c1DataRow.GetFieldValueNotNull(3);}
            set { _c1DataRow.SetFieldValue(3, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
               
        /// <summary>
        /// Return field name "AthleteName".
        /// </summary>
        public static string FieldNameAthleteName
        {
            get { return "AthleteName";}
        }

        /// <summary>
        /// Adapter for column ConditionPlanName.
        /// </summary>
        public string ConditionPlanName
        {
            // Index 4 holds ConditionPlanName.
            get { return (string) _c1DataRow.GetFieldValueNotNull(4);}
            set { _c1DataRow.SetFieldValue(4, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsConditionPlanNameNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetConditionPlanNameNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
               
        /// <summary>
        /// Return field name "ConditionPlanName".
        /// </summary>
        public static string FieldNameConditionPlanName
        {
            get { return "ConditionPlanName";}
        }

        /// <summary>
        /// Adapter for column Date From.
        /// </summary>
        public System.DateTime Date_From
        {
            // Index 5 is unboxed to DateTime; use IsDate_FromNull to detect an empty date.
            get { return (System.DateTime) _c1DataRow.GetFieldValueNotNull(5);}
            set { _c1DataRow.SetFieldValue(5, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsDate_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetDate_FromNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
               
        /// <summary>
        /// Return field name "Date From".
        /// </summary>
        public static string FieldNameDate_From
        {
            // The real column name contains a space: "Date From", not "Date_From".
            get { return "Date From";}
        }

        /// <summary>
        /// Adapter for column Date To.
        /// </summary>
        public System.DateTime Date_To
        {
            // Index 6 holds the end of the range; its order against Date_From is not checked here.
            get { return (System.DateTime) _c1DataRow.GetFieldValueNotNull(6);}
            set { _c1DataRow.SetFieldValue(6, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsDate_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetDate_ToNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
               
        /// <summary>
        /// Return field name "Date To".
        /// </summary>
        public static string FieldNameDate_To
        {
            // The column name contains a space.
            get { return "Date To";}
        }

        /// <summary>
        /// Adapter for column Fitness Score.
        /// </summary>
        public double Fitness_Score
        {
            // Index 7 is unboxed as double, unlike ReadingValue, which is decimal; the stored type
            // must be double exactly.
            get { return (double) _c1DataRow.GetFieldValueNotNull(7);}
            set { _c1DataRow.SetFieldValue(7, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsFitness_ScoreNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetFitness_ScoreNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }
               
        /// <summary>
        /// Return field name "Fitness Score".
        /// </summary>
        public static string FieldNameFitness_Score
        {
            // The column name contains a space.
            get { return "Fitness Score";}
        }

        /// <summary>
        /// Relation accessor to Research_Ath_infoRow in "Research_Ath_info - Research_Data_FitnessScore".
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // A score with no athlete row returns null; the relation name must match the athlete
            // class's constant.
            C1.Data.C1DataRow rtn = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_FitnessScore");
            
            if (rtn == null) return null;
            // This is the ds_research_fit_drugs Research_Ath_infoRow, not the one in
            // ds_research_fit_Read.
            return new Research_Ath_infoRow(rtn);
        }

    }
    
    // DataRow View of Research_data_drugs

    /// <summary>
    /// DataRow view of Research_data_drugs.
    /// </summary>
    public class Research_data_drugsRow
    {
        /// <summary>
        /// The row wrapped by the supplement/drug intake view.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        ///Access to raw C1.Data.C1DataRow.
        /// </summary>
        internal Research_data_drugsRow(C1.Data.C1DataRow c1DataRow)
        {
            // Unchecked; callers must pass a Research_data_drugs row.
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Factory construct to link to C1.Data.C1DataRow.
        /// </summary>
        public static Research_data_drugsRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // A null input returns null.
            if (c1DataRow == null) return null;
            // Only ds_research_fit_drugs / Research_data_drugs rows are wrapped.
            if (c1DataRow.CheckFullRowsetName("ds_research_fit_drugs", "Research_data_drugs"))
                return new Research_data_drugsRow(c1DataRow);

            return null;
        }

        /// <summary>
        ///Access to raw C1.Data.C1DataRow (for extensibility).
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow;}
        }

        /// <summary>
        /// Returns "Research_data_drugs".
        /// </summary>
        public static string TableViewName
        {
            get { return "Research_data_drugs";}
        }

        /// <summary>
        /// Adapter for column AthleteKey.
        /// </summary>
        public int AthleteKey
        {
            // Index 0 holds AthleteKey; check IsAthleteKeyNull first when the column may be empty.
            get { return (int) _c1DataRow.GetFieldValueNotNull(0);}
            set { _c1DataRow.SetFieldValue(0, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
               
        /// <summary>
        /// Return field name "AthleteKey".
        /// </summary>
        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }

        /// <summary>
        /// Adapter for column SupplementEventKey.
        /// </summary>
        public int SupplementEventKey
        {
            // Index 1 holds SupplementEventKey.
            get { return (int) _c1DataRow.GetFieldValueNotNull(1);}
            set { _c1DataRow.SetFieldValue(1, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsSupplementEventKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetSupplementEventKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
               
        /// <summary>
        /// Return field name "SupplementEventKey".
        /// </summary>
        public static string FieldNameSupplementEventKey
        {
            get { return "SupplementEventKey";}
        }

        /// <summary>
        /// Adapter for column SupplementKey.
        /// </summary>
        public int SupplementKey
        {
            // Index 2 holds SupplementKey, a different column from SupplementEventKey at index 1.
            get { return (int) _c1DataRow.GetFieldValueNotNull(2);}
            set { _c1DataRow.SetFieldValue(2, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsSupplementKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetSupplementKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
               
        /// <summary>
        /// Return field name "SupplementKey".
        /// </summary>
        public static string FieldNameSupplementKey
        {
            get { return "SupplementKey";}
        }

        /// <summary>
        /// Adapter for column AthleteName.
        /// </summary>
        public string AthleteName
        {
            // Index 3 holds AthleteName.
            get { return (string) _c1DataRow.GetFieldValueNotNull(3);}
            set { _c1DataRow.SetFieldValue(3, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
               
        /// <summary>
        /// Return field name "AthleteName".
        /// </summary>
        public static string FieldNameAthleteName
        {
            get { return "AthleteName";}
        }

        /// <summary>
        /// Adapter for column Intake Date From.
        /// </summary>
        public System.DateTime Intake_Date_From
        {
            // Index 4 is unboxed to DateTime with no null path.
            get { return (System.DateTime) _c1DataRow.GetFieldValueNotNull(4);}
            set { _c1DataRow.SetFieldValue(4, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsIntake_Date_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetIntake_Date_FromNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
               
        /// <summary>
        /// Return field name "Intake Date From".
        /// </summary>
        public static string FieldNameIntake_Date_From
        {
            // The column name contains spaces.
            get { return "Intake Date From";}
        }

        /// <summary>
        /// Adapter for column Intake Date To.
        /// </summary>
        public System.DateTime Intake_Date_To
        {
            // Index 5 holds the end of the intake range; it is not checked against
            // Intake_Date_From.
            get { return (System.DateTime) _c1DataRow.GetFieldValueNotNull(5);}
            set { _c1DataRow.SetFieldValue(5, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsIntake_Date_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetIntake_Date_ToNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
               
        /// <summary>
        /// Return field name "Intake Date To".
        /// </summary>
        public static string FieldNameIntake_Date_To
        {
            // The column name contains spaces.
            get { return "Intake Date To";}
        }

        /// <summary>
        /// Adapter for column SupplementPlanName.
        /// </summary>
        public string SupplementPlanName
        {
            // Index 6 holds SupplementPlanName.
            get { return (string) _c1DataRow.GetFieldValueNotNull(6);}
            set { _c1DataRow.SetFieldValue(6, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsSupplementPlanNameNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetSupplementPlanNameNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
               
        /// <summary>
        /// Return field name "SupplementPlanName".
        /// </summary>
        public static string FieldNameSupplementPlanName
        {
            get { return "SupplementPlanName";}
        }

        /// <summary>
        /// Adapter for column DrugName.
        /// </summary>
        public string DrugName
        {
            // Index 7 holds DrugName.
            get { return (string) _c1DataRow.GetFieldValueNotNull(7);}
            set { _c1DataRow.SetFieldValue(7, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsDrugNameNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetDrugNameNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }
               
        /// <summary>
        /// Return field name "DrugName".
        /// </summary>
        public static string FieldNameDrugName
        {
            get { return "DrugName";}
        }

        /// <summary>
        /// Adapter for column Sum_ServingAmount.
        /// </summary>
        public double Sum_ServingAmount
        {
            // Index 8 is unboxed as double; a null total must be caught with
            // IsSum_ServingAmountNull, because it is not returned as 0.
            get { return (double) _c1DataRow.GetFieldValueNotNull(8);}
            set { _c1DataRow.SetFieldValue(8, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsSum_ServingAmountNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetSum_ServingAmountNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }
               
        /// <summary>
        /// Return field name "Sum_ServingAmount".
        /// </summary>
        public static string FieldNameSum_ServingAmount
        {
            get { return "Sum_ServingAmount";}
        }

        /// <summary>
        /// Adapter for column UOMDesc.
        /// </summary>
        public string UOMDesc
        {
            // Index 9 holds UOMDesc, read as a string.
            get { return (string) _c1DataRow.GetFieldValueNotNull(9);}
            set { _c1DataRow.SetFieldValue(9, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(9);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(9);
        }
               
        /// <summary>
        /// Return field name "UOMDesc".
        /// </summary>
        public static string FieldNameUOMDesc
        {
            get { return "UOMDesc";}
        }

        /// <summary>
        /// Relation accessor to Research_Ath_infoRow in "Research_Ath_info - Research_data_drugs".
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // The relation name must match RelationNameResearch_Ath_info___Research_data_drugs;
            // with no parent, this returns null.
            C1.Data.C1DataRow rtn = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_drugs");
            
            if (rtn == null) return null;
            return new Research_Ath_infoRow(rtn);
        }

    }
    
    // DataRow View of Research_Ath_info

    /// <summary>
    /// DataRow view of Research_Ath_info.
    /// </summary>
    public class Research_Ath_infoRow
    {
        /// <summary>
        /// The athlete row for ds_research_fit_drugs; it has its own relations to drugs and fitness
        /// scores.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        ///Access to raw C1.Data.C1DataRow.
        /// </summary>
        internal Research_Ath_infoRow(C1.Data.C1DataRow c1DataRow)
        {
            // Unchecked; callers must pass a Research_Ath_info row.
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Factory construct to link to C1.Data.C1DataRow.
        /// </summary>
        public static Research_Ath_infoRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // A null input returns null.
            if (c1DataRow == null) return null;
            // Only rows from ds_research_fit_drugs pass this check.
            if (c1DataRow.CheckFullRowsetName("ds_research_fit_drugs", "Research_Ath_info"))
                return new Research_Ath_infoRow(c1DataRow);

            return null;
        }

        /// <summary>
        ///Access to raw C1.Data.C1DataRow (for extensibility).
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow;}
        }

        /// <summary>
        /// Returns "Research_Ath_info".
        /// </summary>
        public static string TableViewName
        {
            get { return "Research_Ath_info";}
        }

        /// <summary>
        /// Adapter for column AthleteKey.
        /// </summary>
        public int AthleteKey
        {
            // Index 0 holds AthleteKey; check IsAthleteKeyNull first.
            get { return (int) _c1DataRow.GetFieldValueNotNull(0);}
            set { _c1DataRow.SetFieldValue(0, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        }
               
        /// <summary>
        /// Return field name "AthleteKey".
        /// </summary>
        public static string FieldNameAthleteKey
        {
            get { return "AthleteKey";}
        }

        /// <summary>
        /// Adapter for column AthleteName.
        /// </summary>
        public string AthleteName
        {
            // Index 1 holds AthleteName.
            get { return (string) _c1DataRow.GetFieldValueNotNull(1);}
            set { _c1DataRow.SetFieldValue(1, value);}
        }
                
        /// <summary>
        /// Return whether null.
        /// </summary>
        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Set to null.
        /// </summary>
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
               
        /// <summary>
        /// Return field name "AthleteName".
        /// </summary>
        public static string FieldNameAthleteName
        {
            get { return "AthleteName";}
        }

        /// <summary>
        /// Related Research_data_drugsRows in "Research_Ath_info - Research_data_drugs".
        /// </summary>
        public Research_data_drugsRow[] GetResearch_data_drugsRows()
        {
            // Must use the same string as RelationNameResearch_Ath_info___Research_data_drugs.
            C1.Data.C1DataRow[] rtn = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_drugs");
            
            // No intake rows gives an empty array, never null.
            int cnt = rtn.Length;
            Research_data_drugsRow[] ob = new Research_data_drugsRow[cnt];
            
            for (int i = 0; i < cnt; i++)
            {
                // Children are wrapped without a rowset check.
                ob[i] = new Research_data_drugsRow(rtn[i]);
            }
            
            return ob;
            
        }
        
        //relationship names
        
        /// <summary>
        /// Return "Research_Ath_info - Research_data_drugs".
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_data_drugs
        {
            // Shared with GetResearch_data_drugsRows and the drug row's parent accessor; change
            // all three together.
            get { return "Research_Ath_info - Research_data_drugs";}
        }

        /// <summary>
        /// Related Research_Data_FitnessScoreRows in "Research_Ath_info - Research_Data_FitnessScore".
        /// </summary>
        public Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows()
        {
            // Must use the same string as
            // RelationNameResearch_Ath_info___Research_Data_FitnessScore.
            C1.Data.C1DataRow[] rtn = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_FitnessScore");
            
            // No scores gives an empty array.
            int cnt = rtn.Length;
            Research_Data_FitnessScoreRow[] ob = new Research_Data_FitnessScoreRow[cnt];
            
            for (int i = 0; i < cnt; i++)
            {
                ob[i] = new Research_Data_FitnessScoreRow(rtn[i]);
            }
            
            return ob;
            
        }
        
        //relationship names
        
        /// <summary>
        /// Return "Research_Ath_info - Research_Data_FitnessScore".
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_Data_FitnessScore
        {
            // Keep this equal to the string in GetResearch_Data_FitnessScoreRows.
            get { return "Research_Ath_info - Research_Data_FitnessScore";}
        }

    }
    
}
