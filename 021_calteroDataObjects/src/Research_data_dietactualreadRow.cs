/*
 * Provides a typed view over one row of the Research_data_dietactualread rowset. It maps nine
 * columns at fixed ordinals 0 to 8: three int keys, two strings, a date range, a reading
 * description and a decimal avg_reading. Obj validates the row and returns null if it is null or
 * from another rowset, and the wrapper then reads and writes straight through to that row. Each
 * column offers a typed property, an IsXNull test, a SetXNull method and a static name string.
 * GetResearch_Ath_infoRow walks a named relation to the parent athlete row.
 */
using System;
namespace caltero.DataObjects
{
    /// <summary>
    /// A strongly-typed wrapper over C1DataRow associated with the Research_data_dietactualread rowset.
    /// </summary>
    public class Research_data_dietactualreadRow
    {
        /// <summary>
        /// Holds the one row this wrapper represents. It is never reassigned, and the same instance
        /// is shared with the caller and returned by Row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// No checks are made here, so passing null would only surface later as a failure inside
        /// the first accessor that touches the row.
        /// </summary>
        internal Research_data_dietactualreadRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }
        public static Research_data_dietactualreadRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // Returns null for a null row or a row failing the rowset-name check with an empty
            // first argument. Callers must handle the null result.
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Research_data_dietactualread")) return null;
            return new Research_data_dietactualreadRow(c1DataRow);
        }
        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }
        public static string TableName
        {
            get
            {
                // Must equal the literal used in Obj's check. Keep them aligned if the rowset name
                // changes.
                return "Research_data_dietactualread";
            }
        }
        #region AthleteKey
        public int AthleteKey
        {
            get
            {
                // The unboxing cast requires a boxed int and does no null handling. Call
                // IsAthleteKeyNull beforehand if the field may be empty.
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
        #region ReadingEventKey
        public int ReadingEventKey
        {
            get
            {
                // Ordinal 1 is another int key. The rule is the same: a boxed int is required, so
                // check IsReadingEventKeyNull first when the value may be absent.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsReadingEventKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetReadingEventKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameReadingEventKey
        {
            get
            {
                return "ReadingEventKey";
            }
        }
        #endregion
        #region ReadingTypeUOMKey
        public int ReadingTypeUOMKey
        {
            get
            {
                // Int key at ordinal 2. If the ordinals shift, this getter would pick up
                // ReadingPlanName or another column and fail the cast.
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set
            {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsReadingTypeUOMKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetReadingTypeUOMKeyNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameReadingTypeUOMKey
        {
            get
            {
                return "ReadingTypeUOMKey";
            }
        }
        #endregion
        #region AthleteName
        public string AthleteName
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(3);
            }
            set
            {
                _c1DataRow.SetFieldValue(3, value);
            }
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
            get
            {
                return "AthleteName";
            }
        }
        #endregion
        #region ReadingPlanName
        public string ReadingPlanName
        {
            get
            {
                // The string cast throws InvalidCastException if ordinal 4 holds anything but a
                // string.
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsReadingPlanNameNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetReadingPlanNameNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameReadingPlanName
        {
            get
            {
                return "ReadingPlanName";
            }
        }
        #endregion
        #region Date_From
        public DateTime Date_From
        {
            get
            {
                // Ordinals 5 and 6 are the DateTime range columns. Each needs a boxed DateTime for
                // its cast to succeed.
                return (DateTime)_c1DataRow.GetFieldValueNotNull(5);
            }
            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsDate_FromNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetDate_FromNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameDate_From
        {
            get
            {
                return "Date From";
            }
        }
        #endregion
        #region Date_To
        public DateTime Date_To
        {
            get
            {
                return (DateTime)_c1DataRow.GetFieldValueNotNull(6);
            }
            set
            {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        public bool IsDate_ToNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetDate_ToNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameDate_To
        {
            get
            {
                return "Date To";
            }
        }
        #endregion
        #region ReadingTypeDesc
        public string ReadingTypeDesc
        {
            get
            {
                // ReadingTypeDesc sits at ordinal 7, after the dates, so its index differs from
                // the position of the same-named column in the diet readings wrapper.
                return (string)_c1DataRow.GetFieldValueNotNull(7);
            }
            set
            {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        public bool IsReadingTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }
        public void SetReadingTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }
        public static string FieldNameReadingTypeDesc
        {
            get
            {
                return "ReadingTypeDesc";
            }
        }
        #endregion
        #region avg_reading
        public decimal avg_reading
        {
            get
            {
                // Decimal unboxing needs an exact boxed decimal. A boxed double such as 72.5
                // throws InvalidCastException instead of becoming 72.5m.
                return (decimal)_c1DataRow.GetFieldValueNotNull(8);
            }
            set
            {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
        /// <summary>
        /// Use this before reading avg_reading, because the getter itself does not test for an
        /// empty field.
        /// </summary>
        public bool Isavg_readingNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }
        public void Setavg_readingNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }
        public static string FieldNameavg_reading
        {
            get
            {
                // Unlike the date columns, this name matches the property identifier exactly,
                // lower case and underscore included.
                return "avg_reading";
            }
        }
        #endregion
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // The parent lookup depends on the exact relation string. A null from GetParentRow
            // becomes a null return.
            C1.Data.C1DataRow r = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_dietactualread");
            return r == null ? null : new Research_Ath_infoRow(r);
        }
    }
}
