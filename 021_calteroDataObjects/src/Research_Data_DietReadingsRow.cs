/*
 * Wraps a single C1DataRow of the Research_Data_DietReadings rowset and exposes its eleven columns
 * as typed properties, each bound to a fixed ordinal from 0 (AthleteKey) to 10 (DietStageReading).
 * A caller gets a wrapper through Obj, which turns away null rows and rows of other rowsets, and
 * then reads or writes fields. Each column also has an IsXNull test, a SetXNull method and a
 * static FieldNameX string for code that addresses columns by name. The wrapper keeps only a
 * reference to the row, so every get and set acts directly on that shared row.
 * GetResearch_Ath_infoRow moves from this row to its parent athlete row through a named relation.
 */
using System;
namespace caltero.DataObjects
{
    /// <summary>
    /// A strongly-typed wrapper over C1DataRow associated with the Research_Data_DietReadings rowset.
    /// </summary>
    public class Research_Data_DietReadingsRow
    {
        /// <summary>
        /// The wrapper's only state. It is assigned once in the constructor and never replaced, and
        /// it is the same object the caller passed in and the one Row hands back.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// The constructor does no checking. It stores any row, including null or a row from
        /// another rowset, so code in this assembly must pass a Research_Data_DietReadings row.
        /// Callers in other assemblies have to go through Obj.
        /// </summary>
        internal Research_Data_DietReadingsRow(C1.Data.C1DataRow c1DataRow)
        {
            _c1DataRow = c1DataRow;
        }
        public static Research_Data_DietReadingsRow Obj(C1.Data.C1DataRow c1DataRow)
        {
            // Returns null in two cases: the row is null, or CheckFullRowsetName with an empty
            // first argument does not match Research_Data_DietReadings. The result must be
            // null-checked before any property is used.
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Research_Data_DietReadings")) return null;
            return new Research_Data_DietReadingsRow(c1DataRow);
        }
        /// <summary>
        /// Returns the wrapped instance itself, so edits made through this row and through the
        /// wrapper's setters affect the same data.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get
            {
                return _c1DataRow;
            }
        }
        /// <summary>
        /// Holds the same literal that Obj checks against. If the rowset is renamed, change both
        /// strings together.
        /// </summary>
        public static string TableName
        {
            get
            {
                return "Research_Data_DietReadings";
            }
        }
        #region AthleteKey
        public int AthleteKey
        {
            get
            {
                // The cast unboxes the returned object, so it succeeds only if the field holds a
                // boxed int. This getter does no null test of its own, so call IsAthleteKeyNull
                // first when the key may be empty.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set
            {
                // Fields are addressed by ordinal 0, not by name. The index must match the
                // rowset's column order, and all four AthleteKey members use that same index.
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsAthleteKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetAthleteKeyNull()
        {
            // This is the only way to empty the field, because the int setter cannot represent a
            // missing value.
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
        #region AthleteDietReadingTypeKey
        public int AthleteDietReadingTypeKey
        {
            get
            {
                // Follows the AthleteKey pattern at ordinal 1. A boxed int is required, and
                // IsAthleteDietReadingTypeKeyNull should be checked first if the field may be
                // empty.
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set
            {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsAthleteDietReadingTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetAthleteDietReadingTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameAthleteDietReadingTypeKey
        {
            get
            {
                return "AthleteDietReadingTypeKey";
            }
        }
        #endregion
        #region ReadingTypeUOMKey
        public int ReadingTypeUOMKey
        {
            get
            {
                // Int column at ordinal 2. An off-by-one index change here would silently read
                // DietDesc's neighbour columns, and the cast would then throw.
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
                // A string cast is a reference conversion, not an unboxing. Any non-string value
                // in ordinal 3 throws InvalidCastException.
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
        #region DietDesc
        public string DietDesc
        {
            get
            {
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set
            {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsDietDescNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetDietDescNull()
        {
            _c1DataRow.SetFieldValueNull(4);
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
                return (string)_c1DataRow.GetFieldValueNotNull(5);
            }
            set
            {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsStageDescNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetStageDescNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameStageDesc
        {
            get
            {
                return "StageDesc";
            }
        }
        #endregion
        #region ReadingTypeDesc
        public string ReadingTypeDesc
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
        public bool IsReadingTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetReadingTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameReadingTypeDesc
        {
            get
            {
                return "ReadingTypeDesc";
            }
        }
        #endregion
        #region UOMDesc
        public string UOMDesc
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
        public bool IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        }
        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(7);
        }
        public static string FieldNameUOMDesc
        {
            get
            {
                return "UOMDesc";
            }
        }
        #endregion
        #region Start_Date
        public DateTime Start_Date
        {
            get
            {
                // DateTime column at ordinal 8. The unboxing cast requires a boxed DateTime, so a
                // date stored as a string would throw here instead of being parsed.
                return (DateTime)_c1DataRow.GetFieldValueNotNull(8);
            }
            set
            {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
        public bool IsStart_DateNull()
        {
            return _c1DataRow.IsFieldValueNull(8);
        }
        public void SetStart_DateNull()
        {
            _c1DataRow.SetFieldValueNull(8);
        }
        public static string FieldNameStart_Date
        {
            get
            {
                // The column name contains a space ("Start Date"), but the property uses an
                // underscore. Name-based access must therefore use this string, not the property
                // identifier.
                return "Start Date";
            }
        }
        #endregion
        #region End_Date
        public DateTime End_Date
        {
            get
            {
                return (DateTime)_c1DataRow.GetFieldValueNotNull(9);
            }
            set
            {
                _c1DataRow.SetFieldValue(9, value);
            }
        }
        public bool IsEnd_DateNull()
        {
            return _c1DataRow.IsFieldValueNull(9);
        }
        public void SetEnd_DateNull()
        {
            _c1DataRow.SetFieldValueNull(9);
        }
        public static string FieldNameEnd_Date
        {
            get
            {
                // As with Start Date, the field name "End Date" contains a space and differs from
                // the property name End_Date.
                return "End Date";
            }
        }
        #endregion
        #region DietStageReading
        public float DietStageReading
        {
            get
            {
                // Unboxing demands the exact boxed type. If the row returns a boxed double such as
                // 2.5d, the (float) cast throws InvalidCastException instead of producing 2.5f, so
                // this column must come back as a float.
                return (float)_c1DataRow.GetFieldValueNotNull(10);
            }
            set
            {
                _c1DataRow.SetFieldValue(10, value);
            }
        }
        public bool IsDietStageReadingNull()
        {
            return _c1DataRow.IsFieldValueNull(10);
        }
        public void SetDietStageReadingNull()
        {
            _c1DataRow.SetFieldValueNull(10);
        }
        public static string FieldNameDietStageReading
        {
            get
            {
                return "DietStageReading";
            }
        }
        #endregion
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
            // The relation is looked up by its exact literal name. A spelling change on either
            // side stops the parent from being found.
            C1.Data.C1DataRow r = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_DietReadings");
            // When GetParentRow yields null, the method returns null rather than a wrapper around
            // nothing.
            return r == null ? null : new Research_Ath_infoRow(r);
        }
    }
}
