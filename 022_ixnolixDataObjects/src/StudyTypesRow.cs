/*
 * Wraps one C1DataRow from the StudyTypes rowset and exposes its three columns as typed
 * properties, each addressed by a fixed ordinal. It also lets callers reach the related Studies
 * child rows. Callers get a wrapper from Obj, which checks the rowset name, then read and write
 * columns through the properties, and test or write database nulls with the IsXNull/SetXNull
 * pairs. All data stays in the wrapped row, and the wrapper holds only a reference to it.
 */
using System.Timers;
using System.Data.Common;
using System.Data.SqlClient;

using C1.Data;

namespace ixnolix.DataObjects
{
    /// <summary>
    ///This object represents the properties and methods of a StudyTypes.
    ///</summary>
    public class StudyTypesRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal StudyTypesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        /// <summary>
        /// Returns null when row is null or when CheckFullRowsetName("", "StudyTypes") is false. A
        /// row from another rowset therefore yields null instead of a wrapper whose ordinals would
        /// point at the wrong columns.
        /// </summary>
        public static StudyTypesRow Obj(C1.Data.C1DataRow row)
        {
            return row == null || !row.CheckFullRowsetName("", "StudyTypes") ? null : new StudyTypesRow(row);
        }

        public C1.Data.C1DataRow Row
	    {
		    get { return _c1DataRow; }
	    }
	    
        public static string TableName
	    {
		    get { return "StudyTypes"; }
	    }
	    
	    #region ColumnStudyTypeKey
        
        /// <summary>
        /// Every access to this column goes through this ordinal, and nothing here looks the column
        /// up by name. It must match the column's position in the rowset.
        /// </summary>
        private const int ColumnIndexStudyTypeKey = 0;
        
        public int StudyTypeKey
        {
            get
            {
                // The value is unboxed straight to int with no null handling in this class, so
                // call IsStudyTypeKeyNull first if the column may be null. The unbox succeeds only
                // when the stored object is a boxed int.
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexStudyTypeKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexStudyTypeKey, value);
            }
        }
        
        public bool IsStudyTypeKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexStudyTypeKey);
        }
        
        public void SetStudyTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexStudyTypeKey);
        }
        
        public static string FieldNameStudyTypeKey
        {
            get 
            {
                return "StudyTypeKey";
            }
        }
        
        #endregion
        
        #region ColumnStudyTypeActiveFlag
        
        private const int ColumnIndexStudyTypeActiveFlag = 1;
        
        public bool StudyTypeActiveFlag
        {
            get
            {
                return (bool) _c1DataRow.GetFieldValueNotNull(ColumnIndexStudyTypeActiveFlag);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexStudyTypeActiveFlag, value);
            }
        }
        
        public bool IsStudyTypeActiveFlagNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexStudyTypeActiveFlag);
        }
        
        public void SetStudyTypeActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexStudyTypeActiveFlag);
        }
        
        public static string FieldNameStudyTypeActiveFlag
        {
            get 
            {
                return "StudyTypeActiveFlag";
            }
        }
        
        #endregion
        
        #region ColumnStudyTypeDesc
        
        private const int ColumnIndexStudyTypeDesc = 2;
        
        public string StudyTypeDesc
        {
            get
            {
                return (string) _c1DataRow.GetFieldValueNotNull(ColumnIndexStudyTypeDesc);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexStudyTypeDesc, value);
            }
        }
        
        public bool IsStudyTypeDescNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexStudyTypeDesc);
        }
        
        public void SetStudyTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexStudyTypeDesc);
        }
        
        public static string FieldNameStudyTypeDesc
        {
            get 
            {
                return "StudyTypeDesc";
            }
        }
        
        #endregion
        /// <summary>
        /// Fetches the children through the relation literal and wraps each one in a StudiesRow, in
        /// the order returned. Zero children give an empty array. The internal constructor is used,
        /// so these rows skip the rowset check that Obj applies.
        /// </summary>
        public StudiesRow[] GetStudiesRows()
        {
            C1.Data.C1DataRow[] rowArray = _c1DataRow.GetChildRows("StudyTypes - Studies");
            int rowCount = rowArray.Length;
            StudiesRow[] returnArray = new StudiesRow[rowCount];
            for(int rowIndex = 0; rowIndex < rowCount; rowIndex++)
            {
                returnArray[rowIndex] = new StudiesRow(rowArray[rowIndex]);
            }
            return returnArray;
        }

        /// <summary>
        /// Holds the same literal that GetStudiesRows passes to GetChildRows, but that method does
        /// not read this property. Renaming the relation means editing both places.
        /// </summary>
        public static string RelationNameStudyTypes___Studies
        {
            get {
                return "StudyTypes - Studies";
            }
        }
    }
}
