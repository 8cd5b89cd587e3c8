namespace caltero.DataObjects.ds_research_fit_food
{
    // DataRow View of Research_Data_FitnessScore

    /// <summary>
    /// DataRow view of Research_Data_FitnessScore.
    /// </summary>
    public class Research_Data_FitnessScoreRow
    {
        /// <summary>
        /// Fitness score row of ds_research_fit_food; it has the same column layout as the drugs
        /// dataset's version, but it is a distinct type.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        ///Access to raw C1.Data.C1DataRow.
        /// </summary>
        internal Research_Data_FitnessScoreRow(C1.Data.C1DataRow c1DataRow)
        {
            // Unchecked; the row must come from this dataset's fitness score view.
            _c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Factory construct to link to C1.Data.C1DataRow.
        /// </summary>
        public static Research_Data_FitnessScoreRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // A null input returns null.
            if (c1DataRow == null) return null;
            // Checks for ds_research_fit_food, so rows from ds_research_fit_drugs are rejected
            // here.
            if (c1DataRow.CheckFullRowsetName("ds_research_fit_food", "Research_Data_FitnessScore"))
                return new Research_Data_FitnessScoreRow(c1DataRow);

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
            // Index 5 is unboxed to DateTime; use IsDate_FromNull for an empty date.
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
            // The column name contains a space.
            get { return "Date From";}
        }

        /// <summary>
        /// Adapter for column Date To.
        /// </summary>
        public System.DateTime Date_To
        {
            // Index 6 holds the range end.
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
            // Index 7 is unboxed as double and must be stored as exactly double.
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
            // Returns null when the score has no athlete; the relation name must match the
            // dataset's declared relation.
            C1.Data.C1DataRow rtn = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_FitnessScore");
            
            if (rtn == null) return null;
            // Wraps the parent in Research_Ath_infoRow without a rowset check.
            return new Research_Ath_infoRow(rtn);
        }

    }
    
}
