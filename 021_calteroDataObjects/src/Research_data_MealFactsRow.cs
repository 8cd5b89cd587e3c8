/*
 * Wraps one C1DataRow of the Research_data_MealFacts rowset in typed members over twelve columns,
 * plus a lookup of the parent Research_Ath_info row. Each column has a getter and setter, an
 * Is...Null test, a Set...Null clearer and a FieldName constant, all addressing the field by
 * position. The wrapper keeps no copy of the data, so writes through any wrapper of the same row
 * are visible through all of them.
 */
using System;
using C1.Data;

namespace caltero.DataObjects
{
    /// <summary>
    /// Class for a single row of Research_data_MealFacts.
    /// </summary>
    public class Research_data_MealFactsRow
    {
        /// <summary>
        /// The only state of the class. Obj never stores null here, but the internal constructor
        /// stores whatever it is given.
        /// </summary>
        private C1DataRow m_c1DataRow;

        /// <summary>
        /// No rowset check happens here. Research_Ath_infoRow.GetResearch_data_MealFactsRows relies
        /// on this constructor for each child row it wraps.
        /// </summary>
        internal Research_data_MealFactsRow( C1DataRow row )
        {
            m_c1DataRow = row;
        }

        /// <summary>
        /// Returns null for a null row, or for a row whose CheckFullRowsetName against
        /// "Research_data_MealFacts" returns false; otherwise it returns a new wrapper.
        /// </summary>
        public static Research_data_MealFactsRow Obj( C1DataRow row )
        {
            if ( row == null || ! row.CheckFullRowsetName("", "Research_data_MealFacts")  ) return null;
            return new Research_data_MealFactsRow(row);
        }

        public C1DataRow Row { get {	return m_c1DataRow; } }

        public static string TableName { get { return "Research_data_MealFacts"; } }
        /// <summary>
        /// Ordinals follow the column order: 0 AthleteKey, 1 MealEventKey, 2 FactKey, 3
        /// AthleteName, 4 MealPlanName, 5 Date_From, 6 Date_To, 7 DisplaySeq, 8 FactDesc, 9
        /// FactUOMDesc, 10 SumFactValue, 11 SumDailyPercent. Inserting a column shifts every later
        /// index.
        /// </summary>
        public int AthleteKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(0)); } set { m_c1DataRow.SetFieldValue(0, value); } }
        public bool IsAthleteKeyNull() { return m_c1DataRow.IsFieldValueNull(0); }
        public void SetAthleteKeyNull() { m_c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
        public int MealEventKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(1)); } set { m_c1DataRow.SetFieldValue(1, value); } }
        public bool IsMealEventKeyNull() { return m_c1DataRow.IsFieldValueNull(1); }
        public void SetMealEventKeyNull() { m_c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameMealEventKey { get { return "MealEventKey"; } }
        /// <summary>
        /// The (int) cast unboxes, so the field must hold a boxed int. Test IsFactKeyNull first
        /// when it may be empty.
        /// </summary>
        public int FactKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(2)); } set { m_c1DataRow.SetFieldValue(2, value); } }
        public bool IsFactKeyNull() { return m_c1DataRow.IsFieldValueNull(2); }
        public void SetFactKeyNull() { m_c1DataRow.SetFieldValueNull(2); }
        public static string FieldNameFactKey { get { return "FactKey"; } }
        public string AthleteName { get { return (string)(m_c1DataRow.GetFieldValueNotNull(3)); } set { m_c1DataRow.SetFieldValue(3, value); } }
        public bool IsAthleteNameNull() { return m_c1DataRow.IsFieldValueNull(3); }
        public void SetAthleteNameNull() { m_c1DataRow.SetFieldValueNull(3); }
        public static string FieldNameAthleteName { get { return "AthleteName"; } }
        public string MealPlanName { get { return (string)(m_c1DataRow.GetFieldValueNotNull(4)); } set { m_c1DataRow.SetFieldValue(4, value); } }
        public bool IsMealPlanNameNull() { return m_c1DataRow.IsFieldValueNull(4); }
        public void SetMealPlanNameNull() { m_c1DataRow.SetFieldValueNull(4); }
        public static string FieldNameMealPlanName { get { return "MealPlanName"; } }
        public DateTime Date_From { get { return (DateTime)(m_c1DataRow.GetFieldValueNotNull(5)); } set { m_c1DataRow.SetFieldValue(5, value); } }
        public bool IsDate_FromNull() { return m_c1DataRow.IsFieldValueNull(5); }
        public void SetDate_FromNull() { m_c1DataRow.SetFieldValueNull(5); }
        /// <summary>
        /// The property uses an underscore, but this returned column name keeps the space of the
        /// schema name "Date From".
        /// </summary>
        public static string FieldNameDate_From { get { return "Date From"; } }
        public DateTime Date_To { get { return (DateTime)(m_c1DataRow.GetFieldValueNotNull(6)); } set { m_c1DataRow.SetFieldValue(6, value); } }
        public bool IsDate_ToNull() { return m_c1DataRow.IsFieldValueNull(6); }
        public void SetDate_ToNull() { m_c1DataRow.SetFieldValueNull(6); }
        public static string FieldNameDate_To { get { return "Date To"; } }
        /// <summary>
        /// The getter unboxes an int; use IsDisplaySeqNull before reading when the value may be
        /// missing.
        /// </summary>
        public int DisplaySeq { get { return (int)(m_c1DataRow.GetFieldValueNotNull(7)); } set { m_c1DataRow.SetFieldValue(7, value); } }
        public bool IsDisplaySeqNull() { return m_c1DataRow.IsFieldValueNull(7); }
        public void SetDisplaySeqNull() { m_c1DataRow.SetFieldValueNull(7); }
        public static string FieldNameDisplaySeq { get { return "DisplaySeq"; } }
        public string FactDesc { get { return (string)(m_c1DataRow.GetFieldValueNotNull(8)); } set { m_c1DataRow.SetFieldValue(8, value); } }
        public bool IsFactDescNull() { return m_c1DataRow.IsFieldValueNull(8); }
        public void SetFactDescNull() { m_c1DataRow.SetFieldValueNull(8); }
        public static string FieldNameFactDesc { get { return "FactDesc"; } }
        public string FactUOMDesc { get { return (string)(m_c1DataRow.GetFieldValueNotNull(9)); } set { m_c1DataRow.SetFieldValue(9, value); } }
        public bool IsFactUOMDescNull() { return m_c1DataRow.IsFieldValueNull(9); }
        public void SetFactUOMDescNull() { m_c1DataRow.SetFieldValueNull(9); }
        public static string FieldNameFactUOMDesc { get { return "FactUOMDesc"; } }
        /// <summary>
        /// Unboxes as double, so the stored value must be a boxed double exactly.
        /// </summary>
        public double SumFactValue { get { return (double)(m_c1DataRow.GetFieldValueNotNull(10)); } set { m_c1DataRow.SetFieldValue(10, value); } }
        public bool IsSumFactValueNull() { return m_c1DataRow.IsFieldValueNull(10); }
        public void SetSumFactValueNull() { m_c1DataRow.SetFieldValueNull(10); }
        public static string FieldNameSumFactValue { get { return "SumFactValue"; } }
        /// <summary>
        /// Same double rule as SumFactValue, at ordinal 11, the last column.
        /// </summary>
        public double SumDailyPercent { get { return (double)(m_c1DataRow.GetFieldValueNotNull(11)); } set { m_c1DataRow.SetFieldValue(11, value); } }
        public bool IsSumDailyPercentNull() { return m_c1DataRow.IsFieldValueNull(11); }
        public void SetSumDailyPercentNull() { m_c1DataRow.SetFieldValueNull(11); }
        public static string FieldNameSumDailyPercent { get { return "SumDailyPercent"; } }
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // Uses the same relation string as Research_Ath_infoRow, read from the child's side.
            C1DataRow row = m_c1DataRow.GetParentRow("Research_Ath_info - Research_data_MealFacts");
            // Returns null when no parent row is found, and otherwise a fresh wrapper on every
            // call.
            return row == null ? null : new Research_Ath_infoRow(row);
        }

    }
}
