/*
 * Wraps one C1DataRow from the TestGroupSupplResults rowset and exposes its seven columns as typed
 * properties at fixed ordinals 0 to 6: int keys, a string, a bool and a float. It sits in the
 * middle of a relation graph. Two methods return the parent StudResult_testgroupInfo and
 * StudyTestGroups rows, or null. Two more return arrays of StudResult_SupplResultInfo and
 * TestGroupSupplResultImages children. Every lookup passes a relation name literal to the wrapped
 * row, and the two child relation names are also published as static properties.
 */
using System.Timers;
using System.Data.Common;
using System.Data.SqlClient;

using C1.Data;

namespace ixnolix.DataObjects
{
    /// <summary>
    ///This object represents the properties and methods of a TestGroupSupplResults.
    ///</summary>
    public class TestGroupSupplResultsRow
    {
        /// <summary>
        /// Shared by every accessor and navigation method. It is set once, in the constructor, and
        /// never replaced.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal TestGroupSupplResultsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static TestGroupSupplResultsRow Obj(C1.Data.C1DataRow row)
        {
            // Returns null unless row is non-null and its rowset name is TestGroupSupplResults.
            // Navigation methods in other classes skip this check because they call the internal
            // constructor directly.
            return row == null || !row.CheckFullRowsetName("", "TestGroupSupplResults") ? null : new TestGroupSupplResultsRow(row);
        }

        public C1.Data.C1DataRow Row
	    {
		    get { return _c1DataRow; }
	    }
	    
        public static string TableName
	    {
		    get { return "TestGroupSupplResults"; }
	    }
	    
	    #region ColumnTestGroupSupplResultKey
        
        /// <summary>
        /// Ordinal 0 is the key. The other six constants follow in column order, up to
        /// CorrelationFactor at 6.
        /// </summary>
        private const int ColumnIndexTestGroupSupplResultKey = 0;
        
        public int TestGroupSupplResultKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexTestGroupSupplResultKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexTestGroupSupplResultKey, value);
            }
        }
        
        public bool IsTestGroupSupplResultKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexTestGroupSupplResultKey);
        }
        
        public void SetTestGroupSupplResultKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexTestGroupSupplResultKey);
        }
        
        public static string FieldNameTestGroupSupplResultKey
        {
            get 
            {
                return "TestGroupSupplResultKey";
            }
        }
        
        #endregion
        
        #region ColumnAnswerNotes
        
        private const int ColumnIndexAnswerNotes = 1;
        
        public string AnswerNotes
        {
            get
            {
                // The string cast passes any string through unchanged. Use IsAnswerNotesNull for
                // database nulls, since this class does no null mapping.
                return (string) _c1DataRow.GetFieldValueNotNull(ColumnIndexAnswerNotes);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexAnswerNotes, value);
            }
        }
        
        public bool IsAnswerNotesNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexAnswerNotes);
        }
        
        public void SetAnswerNotesNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexAnswerNotes);
        }
        
        public static string FieldNameAnswerNotes
        {
            get 
            {
                return "AnswerNotes";
            }
        }
        
        #endregion
        
        #region ColumnYesFlag
        
        private const int ColumnIndexYesFlag = 2;
        
        public bool YesFlag
        {
            get
            {
                // The unbox needs a boxed bool. Use IsYesFlagNull to tell an unset answer apart
                // before reading.
                return (bool) _c1DataRow.GetFieldValueNotNull(ColumnIndexYesFlag);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexYesFlag, value);
            }
        }
        
        public bool IsYesFlagNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexYesFlag);
        }
        
        public void SetYesFlagNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexYesFlag);
        }
        
        public static string FieldNameYesFlag
        {
            get 
            {
                return "YesFlag";
            }
        }
        
        #endregion
        
        #region ColumnSupplementClaimKey
        
        private const int ColumnIndexSupplementClaimKey = 3;
        
        public int SupplementClaimKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexSupplementClaimKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexSupplementClaimKey, value);
            }
        }
        
        public bool IsSupplementClaimKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexSupplementClaimKey);
        }
        
        public void SetSupplementClaimKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexSupplementClaimKey);
        }
        
        public static string FieldNameSupplementClaimKey
        {
            get 
            {
                return "SupplementClaimKey";
            }
        }
        
        #endregion
        
        #region ColumnStudyTestGroupKey
        
        /// <summary>
        /// This column is spelled StudyTestGroupKey here, while TestGroupSupplementsRow uses
        /// StudyTestgroupKey. Lookups by FieldName must use each class's own literal.
        /// </summary>
        private const int ColumnIndexStudyTestGroupKey = 4;
        
        public int StudyTestGroupKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexStudyTestGroupKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexStudyTestGroupKey, value);
            }
        }
        
        public bool IsStudyTestGroupKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexStudyTestGroupKey);
        }
        
        public void SetStudyTestGroupKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexStudyTestGroupKey);
        }
        
        public static string FieldNameStudyTestGroupKey
        {
            get 
            {
                return "StudyTestGroupKey";
            }
        }
        
        #endregion
        
        #region ColumnResultKey
        
        private const int ColumnIndexResultKey = 5;
        
        public int ResultKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexResultKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexResultKey, value);
            }
        }
        
        public bool IsResultKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexResultKey);
        }
        
        public void SetResultKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexResultKey);
        }
        
        public static string FieldNameResultKey
        {
            get 
            {
                return "ResultKey";
            }
        }
        
        #endregion
        
        #region ColumnCorrelationFactor
        
        private const int ColumnIndexCorrelationFactor = 6;
        
        public float CorrelationFactor
        {
            get
            {
                // Unboxing to float succeeds only when the stored object is a boxed float. A boxed
                // double, for example 0.85 held as double, throws InvalidCastException rather than
                // narrowing.
                return (float) _c1DataRow.GetFieldValueNotNull(ColumnIndexCorrelationFactor);
            }
            set
            {
                // The float is boxed as float when passed to SetFieldValue. Reads through the
                // getter then unbox it without a type mismatch.
                _c1DataRow.SetFieldValue(ColumnIndexCorrelationFactor, value);
            }
        }
        
        public bool IsCorrelationFactorNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexCorrelationFactor);
        }
        
        public void SetCorrelationFactorNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexCorrelationFactor);
        }
        
        public static string FieldNameCorrelationFactor
        {
            get 
            {
                return "CorrelationFactor";
            }
        }
        
        #endregion
        /// <summary>
        /// Looks up the parent through "StudResult_testgroupInfo - TestGroupSupplResults". It
        /// returns null when the lookup gives null, and otherwise a new wrapper on each call.
        /// </summary>
        public StudResult_testgroupInfoRow GetStudResult_testgroupInfoRow()
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StudResult_testgroupInfo - TestGroupSupplResults");
            return row == null ? null : new StudResult_testgroupInfoRow(row);
        }
        
        /// <summary>
        /// Follows the "StudyTestGroups - TestGroupSupplResults" relation. This is a different
        /// relation name from the one TestGroupSubjectsRow and TestGroupSupplementsRow use to reach
        /// the same parent type.
        /// </summary>
        public StudyTestGroupsRow GetStudyTestGroupsRow()
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StudyTestGroups - TestGroupSupplResults");
            return row == null ? null : new StudyTestGroupsRow(row);
        }
        
        /// <summary>
        /// Builds an array the same length as the child rows returned and wraps each one in the
        /// same position. With no children the result is an empty array.
        /// </summary>
        public StudResult_SupplResultInfoRow[] GetStudResult_SupplResultInfoRows()
        {
            C1.Data.C1DataRow[] rowArray = _c1DataRow.GetChildRows("TestGroupSupplResults - StudResult_SupplResultInfo");
            int rowCount = rowArray.Length;
            StudResult_SupplResultInfoRow[] returnArray = new StudResult_SupplResultInfoRow[rowCount];
            for(int rowIndex = 0; rowIndex < rowCount; rowIndex++)
            {
                returnArray[rowIndex] = new StudResult_SupplResultInfoRow(rowArray[rowIndex]);
            }
            return returnArray;
        }

        /// <summary>
        /// Holds the same literal that GetStudResult_SupplResultInfoRows uses, though that method
        /// does not read this property. The two must be changed together.
        /// </summary>
        public static string RelationNameTestGroupSupplResults___StudResult_SupplResultInfo
        {
            get {
                return "TestGroupSupplResults - StudResult_SupplResultInfo";
            }
        }
        /// <summary>
        /// If the relation returns three image rows, the result has three
        /// TestGroupSupplResultImagesRow wrappers at indexes 0 to 2, in the same order. Each
        /// wrapper's GetTestGroupSupplResultsRow climbs back up the same relation.
        /// </summary>
        public TestGroupSupplResultImagesRow[] GetTestGroupSupplResultImagesRows()
        {
            C1.Data.C1DataRow[] rowArray = _c1DataRow.GetChildRows("TestGroupSupplResults - TestGroupSupplResultImages");
            int rowCount = rowArray.Length;
            TestGroupSupplResultImagesRow[] returnArray = new TestGroupSupplResultImagesRow[rowCount];
            for(int rowIndex = 0; rowIndex < rowCount; rowIndex++)
            {
                returnArray[rowIndex] = new TestGroupSupplResultImagesRow(rowArray[rowIndex]);
            }
            return returnArray;
        }

        /// <summary>
        /// Matches the relation literal in GetTestGroupSupplResultImagesRows and in
        /// TestGroupSupplResultImagesRow.GetTestGroupSupplResultsRow. Neither reads this property.
        /// </summary>
        public static string RelationNameTestGroupSupplResults___TestGroupSupplResultImages
        {
            get {
                return "TestGroupSupplResults - TestGroupSupplResultImages";
            }
        }
    }
}
