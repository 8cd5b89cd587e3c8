/*
 * Maps one row of the Research_data_dietfacts rowset onto fifteen typed properties at fixed
 * ordinals 0 to 14: five int keys, several descriptive strings, an int DisplaySeq, a double
 * Amount, a unit description and a date range. Obj is the validated way in and returns null when
 * the row is missing or belongs to another rowset. Every property, null test and null setter reads
 * or writes through the single stored row reference. Static FieldNameX strings give the column
 * names for name-based code, and two of them contain spaces. GetResearch_Ath_infoRow follows a
 * named relation up to the parent athlete row.
 */
using System;
namespace caltero.DataObjects
{
    /// <summary>
    /// A strongly-typed wrapper over C1DataRow associated with the Research_data_dietfacts rowset.
    /// </summary>
    public class Research_data_dietfactsRow
    {
        /// <summary>
        /// The only field. Assigned by the constructor and never changed, it is the target of every
        /// ordinal read and write in this class.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// Skips all checks. Direct callers in this assembly must supply a non-null
        /// Research_data_dietfacts row themselves.
        /// </summary>
        internal Research_data_dietfactsRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }
        public static Research_data_dietfactsRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // The null test runs first, so CheckFullRowsetName is never called on a null row.
            // Either failure returns null rather than throwing.
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Research_data_dietfacts")) return null;
            return new Research_data_dietfactsRow(c1DataRow);
        }
        public C1.Data.C1DataRow Row
        {
            get
            {
                // Hands out the live row, so code holding it can change values this wrapper later
                // reads.
                return _c1DataRow;
            }
        }
        public static string TableName
        {
            get
            {
                // Must stay identical to the literal in Obj's check.
                return "Research_data_dietfacts";
            }
        }
        #region AthleteKey
        public int AthleteKey
        {
            get
            {
                // Unboxes to int with no null handling. Check IsAthleteKeyNull when the key may be
                // empty.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set
            {
                _c1DataRow.SetFieldValue(0, value);
            }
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
            get
            {
                return "AthleteKey";
            }
        }
        #endregion
        #region DietKey
        public int DietKey
        {
            get
            {
                // Ordinals 1 to 4 are the remaining int keys. Each getter requires a boxed int and
                // does no null check of its own.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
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
                return "DietKey";
            }
        }
        #endregion
        #region DietStageKey
        public int DietStageKey
        {
            get
            {
                // Ordinal 2. Its IsDietStageKeyNull and SetDietStageKeyNull share this index, so
                // any change must be made to all of them together.
                return (int)_c1DataRow.GetFieldValueNotNull(2);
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
                return "DietStageKey";
            }
        }
        #endregion
        #region DietCompositionKey
        public int DietCompositionKey
        {
            get
            {
                // Ordinal 3. A value boxed as long or short would fail this cast even if it fits
                // in an int.
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsDietCompositionKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetDietCompositionKeyNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameDietCompositionKey
        {
            get
            {
                return "DietCompositionKey";
            }
        }
        #endregion
        #region FactKey
        public int FactKey
        {
            get
            {
                // Ordinal 4, the last key before the string columns begin at ordinal 5.
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsFactKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetFactKeyNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameFactKey
        {
            get
            {
                return "FactKey";
            }
        }
        #endregion
        #region AthleteName
        public string AthleteName
        {
            get
            {
                // Ordinals 5, 6, 7, 9, 10 and 12 are string columns. Each cast throws
                // InvalidCastException on a non-string value.
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsAthleteNameNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetAthleteNameNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameAthleteName
        {
            get
            {
                return "AthleteName";
            }
        }
        #endregion
        #region DietDesc
        public string DietDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(6);
            }
            set
            {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        public bool IsDietDescNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetDietDescNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameDietDesc
        {
            get
            {
                return "DietDesc";
            }
        }
        #endregion
        #region StageDesc
        public string StageDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(7);
            }
            set
            {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        public bool IsStageDescNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }
        public void SetStageDescNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }
        public static string FieldNameStageDesc
        {
            get
            {
                return "StageDesc";
            }
        }
        #endregion
        #region DisplaySeq
        public int DisplaySeq
        {
            get
            {
                // DisplaySeq is an int at ordinal 8, between the string columns. Check
                // IsDisplaySeqNull first if it may be empty.
                return (int)_c1DataRow.GetFieldValueNotNull(8);
            }
            set
            {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
        public bool IsDisplaySeqNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }
        public void SetDisplaySeqNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }
        public static string FieldNameDisplaySeq
        {
            get
            {
                return "DisplaySeq";
            }
        }
        #endregion
        #region FactDesc
        public string FactDesc
        {
            get
            {
                // FactDesc at ordinal 9 follows DisplaySeq, so the string columns are not
                // contiguous.
                return (string)_c1DataRow.GetFieldValueNotNull(9);
            }
            set
            {
                _c1DataRow.SetFieldValue(9, value);
            }
        }
        public bool IsFactDescNull()
        {
            return _c1DataRow.IsFieldValueNull(9);
        }
        public void SetFactDescNull()
        {
            _c1DataRow.SetFieldValueNull(9);
        }
        public static string FieldNameFactDesc
        {
            get
            {
                return "FactDesc";
            }
        }
        #endregion
        #region QualifierDesc
        public string QualifierDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(10);
            }
            set
            {
                _c1DataRow.SetFieldValue(10, value);
            }
        }
        public bool IsQualifierDescNull()
        {
            return _c1DataRow.IsFieldValueNull(10);
        }
        public void SetQualifierDescNull()
        {
            _c1DataRow.SetFieldValueNull(10);
        }
        public static string FieldNameQualifierDesc
        {
            get
            {
                return "QualifierDesc";
            }
        }
        #endregion
        #region Amount
        public double Amount
        {
            get
            {
                // Unboxing requires an exact boxed double. A value boxed as float, for example
                // 3.5f, throws InvalidCastException instead of becoming 3.5.
                return (double)_c1DataRow.GetFieldValueNotNull(11);
            }
            set
            {
                _c1DataRow.SetFieldValue(11, value);
            }
        }
        /// <summary>
        /// The Amount getter does no null test, so call this first when the amount may be missing.
        /// </summary>
        public bool IsAmountNull()
        {
            return _c1DataRow.IsFieldValueNull(11);
        }
        public void SetAmountNull()
        {
            _c1DataRow.SetFieldValueNull(11);
        }
        public static string FieldNameAmount
        {
            get
            {
                return "Amount";
            }
        }
        #endregion
        #region UOMDesc
        public string UOMDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(12);
            }
            set
            {
                _c1DataRow.SetFieldValue(12, value);
            }
        }
        public bool IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(12);
        }
        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(12);
        }
        public static string FieldNameUOMDesc
        {
            get
            {
                return "UOMDesc";
            }
        }
        #endregion
        #region Date_From
        public DateTime Date_From
        {
            get
            {
                // Ordinals 13 and 14 hold the DateTime range and need boxed DateTime values.
                return (DateTime)_c1DataRow.GetFieldValueNotNull(13);
            }
            set
            {
                _c1DataRow.SetFieldValue(13, value);
            }
        }
        public bool IsDate_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(13);
        }
        public void SetDate_FromNull()
        {
            _c1DataRow.SetFieldValueNull(13);
        }
        public static string FieldNameDate_From
        {
            get
            {
                // The name "Date From" contains a space that the property name Date_From replaces
                // with an underscore.
                return "Date From";
            }
        }
        #endregion
        #region Date_To
        public DateTime Date_To
        {
            get
            {
                return (DateTime)_c1DataRow.GetFieldValueNotNull(14);
            }
            set
            {
                _c1DataRow.SetFieldValue(14, value);
            }
        }
        public bool IsDate_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(14);
        }
        public void SetDate_ToNull()
        {
            _c1DataRow.SetFieldValueNull(14);
        }
        public static string FieldNameDate_To
        {
            get
            {
                // "Date To" likewise contains a space, unlike the property Date_To.
                return "Date To";
            }
        }
        #endregion
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // The relation name must match exactly. When GetParentRow yields null, the method
            // returns null and does not construct a wrapper.
            C1.Data.C1DataRow r = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_dietfacts");
            return r == null ? null : new Research_Ath_infoRow(r);
        }
    }
}
