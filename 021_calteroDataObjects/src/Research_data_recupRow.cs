/*
 * Wraps one C1DataRow of the Research_data_recup rowset in typed members over six columns, plus a
 * lookup of the parent Research_Ath_info row. All accessors go straight to the shared row by
 * column position, so the wrapper holds no data of its own.
 */
using System;
using C1.Data;

namespace caltero.DataObjects
{
    /// <summary>
    /// Class for a single row of Research_data_recup.
    /// </summary>
    public class Research_data_recupRow
    {
        private C1DataRow m_c1DataRow;

        internal Research_data_recupRow( C1DataRow row )
        {
            m_c1DataRow = row;
        }

        /// <summary>
        /// Returns null for a null row, or for a row whose CheckFullRowsetName against
        /// "Research_data_recup" returns false. The internal constructor skips this check.
        /// </summary>
        public static Research_data_recupRow Obj( C1DataRow row )
        {
            if ( row == null || ! row.CheckFullRowsetName("", "Research_data_recup")  ) return null;
            return new Research_data_recupRow(row);
        }

        public C1DataRow Row { get {	return m_c1DataRow; } }

        public static string TableName { get { return "Research_data_recup"; } }
        public int AthleteKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(0)); } set { m_c1DataRow.SetFieldValue(0, value); } }
        public bool IsAthleteKeyNull() { return m_c1DataRow.IsFieldValueNull(0); }
        public void SetAthleteKeyNull() { m_c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
        /// <summary>
        /// Ordinals follow the column order: 0 AthleteKey, 1 RecupEventKey, 2 AthleteName, 3
        /// Date_From, 4 Date_To, 5 Avg_score. The (int) cast unboxes, so a boxed int must be
        /// stored.
        /// </summary>
        public int RecupEventKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(1)); } set { m_c1DataRow.SetFieldValue(1, value); } }
        public bool IsRecupEventKeyNull() { return m_c1DataRow.IsFieldValueNull(1); }
        public void SetRecupEventKeyNull() { m_c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameRecupEventKey { get { return "RecupEventKey"; } }
        public string AthleteName { get { return (string)(m_c1DataRow.GetFieldValueNotNull(2)); } set { m_c1DataRow.SetFieldValue(2, value); } }
        public bool IsAthleteNameNull() { return m_c1DataRow.IsFieldValueNull(2); }
        public void SetAthleteNameNull() { m_c1DataRow.SetFieldValueNull(2); }
        public static string FieldNameAthleteName { get { return "AthleteName"; } }
        /// <summary>
        /// Unboxes a DateTime; test IsDate_FromNull first when the column may be empty.
        /// </summary>
        public DateTime Date_From { get { return (DateTime)(m_c1DataRow.GetFieldValueNotNull(3)); } set { m_c1DataRow.SetFieldValue(3, value); } }
        public bool IsDate_FromNull() { return m_c1DataRow.IsFieldValueNull(3); }
        public void SetDate_FromNull() { m_c1DataRow.SetFieldValueNull(3); }
        /// <summary>
        /// The returned column name keeps the space, unlike the property name.
        /// </summary>
        public static string FieldNameDate_From { get { return "Date From"; } }
        public DateTime Date_To { get { return (DateTime)(m_c1DataRow.GetFieldValueNotNull(4)); } set { m_c1DataRow.SetFieldValue(4, value); } }
        public bool IsDate_ToNull() { return m_c1DataRow.IsFieldValueNull(4); }
        public void SetDate_ToNull() { m_c1DataRow.SetFieldValueNull(4); }
        public static string FieldNameDate_To { get { return "Date To"; } }
        /// <summary>
        /// The unboxing cast requires a stored double, not a float or decimal.
        /// </summary>
        public double Avg_score { get { return (double)(m_c1DataRow.GetFieldValueNotNull(5)); } set { m_c1DataRow.SetFieldValue(5, value); } }
        public bool IsAvg_scoreNull() { return m_c1DataRow.IsFieldValueNull(5); }
        public void SetAvg_scoreNull() { m_c1DataRow.SetFieldValueNull(5); }
        public static string FieldNameAvg_score { get { return "Avg_score"; } }
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // Follows the same relation string as Research_Ath_infoRow.GetResearch_data_recupRows,
            // walking it from child to parent.
            C1DataRow row = m_c1DataRow.GetParentRow("Research_Ath_info - Research_data_recup");
            // Returns null when no parent row exists, and otherwise a new wrapper on each call.
            return row == null ? null : new Research_Ath_infoRow(row);
        }

    }
}
