/*
 * Wraps one C1DataRow of the Research_Data_BloodType rowset in typed members over eight columns,
 * plus a lookup of the owning Research_Ath_info row. Each column has a getter and setter, an
 * Is...Null test, a Set...Null clearer and a FieldName constant. None of them cache values, so
 * every read and write goes straight to the shared row.
 */
using System;
using C1.Data;

namespace caltero.DataObjects
{
    /// <summary>
    /// Class for a single row of Research_Data_BloodType.
    /// </summary>
    public class Research_Data_BloodTypeRow
    {
        /// <summary>
        /// The wrapped row. Obj never stores null here, but the internal constructor stores
        /// whatever it is given.
        /// </summary>
        private C1DataRow m_c1DataRow;

        /// <summary>
        /// Called without any check by Research_Ath_infoRow.GetResearch_Data_BloodTypeRows for each
        /// child row.
        /// </summary>
        internal Research_Data_BloodTypeRow( C1DataRow row )
        {
            m_c1DataRow = row;
        }

        public static Research_Data_BloodTypeRow Obj( C1DataRow row )
        {
            // Returns null for a null row, or for a row whose CheckFullRowsetName against
            // "Research_Data_BloodType" returns false.
            if ( row == null || ! row.CheckFullRowsetName("", "Research_Data_BloodType")  ) return null;
            return new Research_Data_BloodTypeRow(row);
        }

        public C1DataRow Row { get {	return m_c1DataRow; } }

        public static string TableName { get { return "Research_Data_BloodType"; } }
        /// <summary>
        /// Columns 0 to 7 map in order to AthleteKey, MealEventKey, BloodTypeKey, BloodTypeDesc,
        /// AthleteName, Date_From, Date_To and Comply_Level_Reading. Reordering the rowset's
        /// columns breaks every one of these accessors.
        /// </summary>
        public int AthleteKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(0)); } set { m_c1DataRow.SetFieldValue(0, value); } }
        public bool IsAthleteKeyNull() { return m_c1DataRow.IsFieldValueNull(0); }
        public void SetAthleteKeyNull() { m_c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
        public int MealEventKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(1)); } set { m_c1DataRow.SetFieldValue(1, value); } }
        public bool IsMealEventKeyNull() { return m_c1DataRow.IsFieldValueNull(1); }
        public void SetMealEventKeyNull() { m_c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameMealEventKey { get { return "MealEventKey"; } }
        public int BloodTypeKey { get { return (int)(m_c1DataRow.GetFieldValueNotNull(2)); } set { m_c1DataRow.SetFieldValue(2, value); } }
        public bool IsBloodTypeKeyNull() { return m_c1DataRow.IsFieldValueNull(2); }
        public void SetBloodTypeKeyNull() { m_c1DataRow.SetFieldValueNull(2); }
        public static string FieldNameBloodTypeKey { get { return "BloodTypeKey"; } }
        public string BloodTypeDesc { get { return (string)(m_c1DataRow.GetFieldValueNotNull(3)); } set { m_c1DataRow.SetFieldValue(3, value); } }
        public bool IsBloodTypeDescNull() { return m_c1DataRow.IsFieldValueNull(3); }
        public void SetBloodTypeDescNull() { m_c1DataRow.SetFieldValueNull(3); }
        public static string FieldNameBloodTypeDesc { get { return "BloodTypeDesc"; } }
        public string AthleteName { get { return (string)(m_c1DataRow.GetFieldValueNotNull(4)); } set { m_c1DataRow.SetFieldValue(4, value); } }
        public bool IsAthleteNameNull() { return m_c1DataRow.IsFieldValueNull(4); }
        public void SetAthleteNameNull() { m_c1DataRow.SetFieldValueNull(4); }
        public static string FieldNameAthleteName { get { return "AthleteName"; } }
        /// <summary>
        /// The unboxing cast requires a boxed DateTime. Check IsDate_FromNull first when the column
        /// may be empty.
        /// </summary>
        public DateTime Date_From { get { return (DateTime)(m_c1DataRow.GetFieldValueNotNull(5)); } set { m_c1DataRow.SetFieldValue(5, value); } }
        public bool IsDate_FromNull() { return m_c1DataRow.IsFieldValueNull(5); }
        public void SetDate_FromNull() { m_c1DataRow.SetFieldValueNull(5); }
        /// <summary>
        /// The schema column name contains a space, so the property name replaces it with an
        /// underscore while this string keeps the space.
        /// </summary>
        public static string FieldNameDate_From { get { return "Date From"; } }
        public DateTime Date_To { get { return (DateTime)(m_c1DataRow.GetFieldValueNotNull(6)); } set { m_c1DataRow.SetFieldValue(6, value); } }
        public bool IsDate_ToNull() { return m_c1DataRow.IsFieldValueNull(6); }
        public void SetDate_ToNull() { m_c1DataRow.SetFieldValueNull(6); }
        public static string FieldNameDate_To { get { return "Date To"; } }
        /// <summary>
        /// Unboxes as double, so the column must store a double value, not a float or decimal.
        /// </summary>
        public double Comply_Level_Reading { get { return (double)(m_c1DataRow.GetFieldValueNotNull(7)); } set { m_c1DataRow.SetFieldValue(7, value); } }
        public bool IsComply_Level_ReadingNull() { return m_c1DataRow.IsFieldValueNull(7); }
        public void SetComply_Level_ReadingNull() { m_c1DataRow.SetFieldValueNull(7); }
        public static string FieldNameComply_Level_Reading { get { return "Comply_Level_Reading"; } }
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // Walks the relation backwards using the same string that Research_Ath_infoRow uses to
            // find its children.
            C1DataRow row = m_c1DataRow.GetParentRow("Research_Ath_info - Research_Data_BloodType");
            // Returns null when there is no parent row, and otherwise a new wrapper on each call.
            return row == null ? null : new Research_Ath_infoRow(row);
        }

    }
}
