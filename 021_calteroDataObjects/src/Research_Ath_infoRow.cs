/*
 * Wraps one C1DataRow of the Research_Ath_info rowset in typed members. AthleteKey and AthleteName
 * read and write fields by column position. Fourteen Get...Rows methods follow named relations
 * down to child rowsets and wrap each child in its own typed row class. Instances come either from
 * the checked Obj factory or from the internal constructor, which the child classes call when
 * walking back up to their parent. The wrapper holds no copy of the data, so any edit made through
 * one wrapper shows through every other wrapper of the same C1DataRow.
 */
using C1.Data;

namespace caltero.DataObjects
{
    /// <summary>
    /// Class for a single row of Research_Ath_info.
    /// </summary>
    public class Research_Ath_infoRow
    {
        /// <summary>
        /// The only state of the class is this row reference. Obj never stores null here, but the
        /// internal constructor stores whatever it is given.
        /// </summary>
        private C1DataRow m_c1DataRow;

        /// <summary>
        /// Skips the rowset-name check that Obj performs, so callers inside the assembly must pass
        /// a row they already know belongs to Research_Ath_info.
        /// </summary>
        internal Research_Ath_infoRow( C1DataRow row )
        {
            m_c1DataRow = row;
        }

        /// <summary>
        /// Checked factory for code outside the assembly, which cannot reach the internal
        /// constructor.
        /// </summary>
        public static Research_Ath_infoRow Obj( C1DataRow row )
        {
            // Returns null instead of throwing in two cases: the row is null, or
            // CheckFullRowsetName with an empty first argument and "Research_Ath_info" returns
            // false.
            if ( row == null || ! row.CheckFullRowsetName("", "Research_Ath_info")  ) return null;
            return new Research_Ath_infoRow(row);
        }

        /// <summary>
        /// Exposes the wrapped row itself, for operations this class does not wrap.
        /// </summary>
        public C1DataRow Row { get {	return m_c1DataRow; } }

        /// <summary>
        /// TableName and the FieldName... properties give the schema names as strings, for code
        /// that addresses the rowset by name instead of through the typed members.
        /// </summary>
        public static string TableName { get { return "Research_Ath_info"; } }
        /// <summary>
        /// Fields are reached by ordinal, not by name: column 0 is AthleteKey and column 1 is
        /// AthleteName, so these indices must stay in step with the rowset's column order. The
        /// (int) cast is an unboxing cast, so the stored object must be a boxed int.
        /// </summary>
        public int AthleteKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(0)); } set { m_c1DataRow.SetFieldValue(0, value); } }
        /// <summary>
        /// Lets callers test for an empty column before reading AthleteKey, because an int cannot
        /// hold null.
        /// </summary>
        public bool IsAthleteKeyNull() { return m_c1DataRow.IsFieldValueNull(0); }
        public void SetAthleteKeyNull() { m_c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
        public string AthleteName { get { return (string)(m_c1DataRow.GetFieldValueNotNull(1)); } set { m_c1DataRow.SetFieldValue(1, value); } }
        public bool IsAthleteNameNull() { return m_c1DataRow.IsFieldValueNull(1); }
        public void SetAthleteNameNull() { m_c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameAthleteName { get { return "AthleteName"; } }
        /// <summary>
        /// Every Get...Rows method below works the same way: it asks the row for its children along
        /// one named relation, then wraps each child in the typed class, keeping the order that
        /// GetChildRows returned.
        /// </summary>
        public Research_data_ReadingsRow[] GetResearch_data_ReadingsRows() 
        { 
            // The relation name must match the schema's relation exactly, including the spaces
            // around the hyphen. It is the same string that the matching RelationName property
            // returns, so change both together.
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_Readings");
            int len = rows.Length;
            // The array is sized from the child count, so an athlete row with no children yields
            // an empty array, not null.
            Research_data_ReadingsRow[] rowObjs = new Research_data_ReadingsRow[len];
            for(int i = 0; i < len; i++) 
            {
                // Wraps the child through its internal constructor, which bypasses the child's Obj
                // rowset check.
                rowObjs[i] = new Research_data_ReadingsRow(rows[i]);
            }
            return rowObjs;
        }
        /// <summary>
        /// Returns the same literal that GetResearch_data_ReadingsRows uses, so callers can look up
        /// this relation by name themselves.
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_data_Readings { get { return "Research_Ath_info - Research_data_Readings"; } }
        public Research_data_workoutpowerRow[] GetResearch_data_workoutpowerRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_workoutpower");
            int len = rows.Length;
            Research_data_workoutpowerRow[] rowObjs = new Research_data_workoutpowerRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_workoutpowerRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_workoutpower { get { return "Research_Ath_info - Research_data_workoutpower"; } }
        public Research_data_supplementRow[] GetResearch_data_supplementRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_supplement");
            int len = rows.Length;
            Research_data_supplementRow[] rowObjs = new Research_data_supplementRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_supplementRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_supplement { get { return "Research_Ath_info - Research_data_supplement"; } }
        public Research_data_drugsRow[] GetResearch_data_drugsRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_drugs");
            int len = rows.Length;
            Research_data_drugsRow[] rowObjs = new Research_data_drugsRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_drugsRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_drugs { get { return "Research_Ath_info - Research_data_drugs"; } }
        /// <summary>
        /// The child class Research_data_MealFactsRow walks this same relation name back up in its
        /// GetResearch_Ath_infoRow.
        /// </summary>
        public Research_data_MealFactsRow[] GetResearch_data_MealFactsRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_MealFacts");
            int len = rows.Length;
            Research_data_MealFactsRow[] rowObjs = new Research_data_MealFactsRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_MealFactsRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_MealFacts { get { return "Research_Ath_info - Research_data_MealFacts"; } }
        /// <summary>
        /// Research_data_recupRow uses this relation name in reverse to find its parent athlete
        /// row.
        /// </summary>
        public Research_data_recupRow[] GetResearch_data_recupRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_recup");
            int len = rows.Length;
            Research_data_recupRow[] rowObjs = new Research_data_recupRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_recupRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_recup { get { return "Research_Ath_info - Research_data_recup"; } }
        /// <summary>
        /// Research_Data_BloodTypeRow.GetResearch_Ath_infoRow uses this same relation string, in
        /// reverse, to reach back to this parent.
        /// </summary>
        public Research_Data_BloodTypeRow[] GetResearch_Data_BloodTypeRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_Data_BloodType");
            int len = rows.Length;
            Research_Data_BloodTypeRow[] rowObjs = new Research_Data_BloodTypeRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_Data_BloodTypeRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_Data_BloodType { get { return "Research_Ath_info - Research_Data_BloodType"; } }
        public Research_Data_DietReadingsRow[] GetResearch_Data_DietReadingsRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_Data_DietReadings");
            int len = rows.Length;
            Research_Data_DietReadingsRow[] rowObjs = new Research_Data_DietReadingsRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_Data_DietReadingsRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_Data_DietReadings { get { return "Research_Ath_info - Research_Data_DietReadings"; } }
        public Research_data_dietactualreadRow[] GetResearch_data_dietactualreadRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_dietactualread");
            int len = rows.Length;
            Research_data_dietactualreadRow[] rowObjs = new Research_data_dietactualreadRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_dietactualreadRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_dietactualread { get { return "Research_Ath_info - Research_data_dietactualread"; } }
        /// <summary>
        /// The relation strings differ only in the child table name, and their casing varies
        /// (Research_data_ versus Research_Data_), so each must be copied exactly and not rebuilt
        /// from a pattern.
        /// </summary>
        public Research_data_MealTotalCaloriesRow[] GetResearch_data_MealTotalCaloriesRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_MealTotalCalories");
            int len = rows.Length;
            Research_data_MealTotalCaloriesRow[] rowObjs = new Research_data_MealTotalCaloriesRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_MealTotalCaloriesRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_MealTotalCalories { get { return "Research_Ath_info - Research_data_MealTotalCalories"; } }
        public Research_data_ActivityCaloriesRow[] GetResearch_data_ActivityCaloriesRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_ActivityCalories");
            int len = rows.Length;
            Research_data_ActivityCaloriesRow[] rowObjs = new Research_data_ActivityCaloriesRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_ActivityCaloriesRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_ActivityCalories { get { return "Research_Ath_info - Research_data_ActivityCalories"; } }
        public Research_data_dietfactsRow[] GetResearch_data_dietfactsRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_dietfacts");
            int len = rows.Length;
            Research_data_dietfactsRow[] rowObjs = new Research_data_dietfactsRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_dietfactsRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_dietfacts { get { return "Research_Ath_info - Research_data_dietfacts"; } }
        public Research_data_SportRow[] GetResearch_data_SportRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_data_Sport");
            int len = rows.Length;
            Research_data_SportRow[] rowObjs = new Research_data_SportRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_data_SportRow(rows[i]);
            }
            return rowObjs;
        }
        public static string RelationNameResearch_Ath_info___Research_data_Sport { get { return "Research_Ath_info - Research_data_Sport"; } }
        public Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows() 
        { 
            C1DataRow[] rows = m_c1DataRow.GetChildRows("Research_Ath_info - Research_Data_FitnessScore");
            int len = rows.Length;
            Research_Data_FitnessScoreRow[] rowObjs = new Research_Data_FitnessScoreRow[len];
            for(int i = 0; i < len; i++) 
            {
                rowObjs[i] = new Research_Data_FitnessScoreRow(rows[i]);
            }
            return rowObjs;
        }
        /// <summary>
        /// This is the last of the fourteen relation names. Each has the form parent table name, a
        /// space, a hyphen, a space, then the child table name.
        /// </summary>
        public static string RelationNameResearch_Ath_info___Research_Data_FitnessScore { get { return "Research_Ath_info - Research_Data_FitnessScore"; } }
    }
}
