/*
 * Wraps one C1DataRow from the TestGroupSupplements rowset and exposes four columns as typed
 * properties at fixed ordinals 0 to 3: three int keys and a bool active flag. Obj validates the
 * rowset name before wrapping. Each column has a getter, a setter, a null test, a null writer and
 * a name literal. GetStudyTestGroupsRow returns the parent StudyTestGroups row through a named
 * relation, or null if there is none.
 */
using System.Timers;
using System.Data.Common;
using System.Data.SqlClient;

using C1.Data;

namespace ixnolix.DataObjects
{
    /// <summary>
    ///This object represents the properties and methods of a TestGroupSupplements.
    ///</summary>
    public class TestGroupSupplementsRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal TestGroupSupplementsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static TestGroupSupplementsRow Obj(C1.Data.C1DataRow row)
        {
            // Yields null for a null row or a row whose rowset is not TestGroupSupplements.
            // Otherwise it returns a wrapper over the same row object.
            return row == null || !row.CheckFullRowsetName("", "TestGroupSupplements") ? null : new TestGroupSupplementsRow(row);
        }

        public C1.Data.C1DataRow Row
	    {
		    get { return _c1DataRow; }
	    }
	    
        public static string TableName
	    {
		    get { return "TestGroupSupplements"; }
	    }
	    
	    #region ColumnTestgroupSupplementKey
        
        /// <summary>
        /// The key column sits at ordinal 0. This ordinal and the literal returned by
        /// FieldNameTestgroupSupplementKey must describe the same column.
        /// </summary>
        private const int ColumnIndexTestgroupSupplementKey = 0;
        
        public int TestgroupSupplementKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexTestgroupSupplementKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexTestgroupSupplementKey, value);
            }
        }
        
        public bool IsTestgroupSupplementKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexTestgroupSupplementKey);
        }
        
        public void SetTestgroupSupplementKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexTestgroupSupplementKey);
        }
        
        public static string FieldNameTestgroupSupplementKey
        {
            get 
            {
                return "TestgroupSupplementKey";
            }
        }
        
        #endregion
        
        #region ColumnSupplementKey
        
        private const int ColumnIndexSupplementKey = 1;
        
        public int SupplementKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexSupplementKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexSupplementKey, value);
            }
        }
        
        public bool IsSupplementKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexSupplementKey);
        }
        
        public void SetSupplementKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexSupplementKey);
        }
        
        public static string FieldNameSupplementKey
        {
            get 
            {
                return "SupplementKey";
            }
        }
        
        #endregion
        
        #region ColumnStudyTestgroupKey
        
        /// <summary>
        /// This ordinal holds the column spelled StudyTestgroupKey, with a lowercase g. That
        /// spelling differs from the StudyTestGroupKey columns in the results and subjects rowsets.
        /// </summary>
        private const int ColumnIndexStudyTestgroupKey = 2;
        
        public int StudyTestgroupKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexStudyTestgroupKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexStudyTestgroupKey, value);
            }
        }
        
        public bool IsStudyTestgroupKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexStudyTestgroupKey);
        }
        
        public void SetStudyTestgroupKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexStudyTestgroupKey);
        }
        
        public static string FieldNameStudyTestgroupKey
        {
            get 
            {
                return "StudyTestgroupKey";
            }
        }
        
        #endregion
        
        #region ColumnActiveFlag
        
        private const int ColumnIndexActiveFlag = 3;
        
        public bool ActiveFlag
        {
            get
            {
                // The value is unboxed directly to bool, so a stored integer flag would throw
                // InvalidCastException. Test IsActiveFlagNull first when the column may be null.
                return (bool) _c1DataRow.GetFieldValueNotNull(ColumnIndexActiveFlag);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexActiveFlag, value);
            }
        }
        
        public bool IsActiveFlagNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexActiveFlag);
        }
        
        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexActiveFlag);
        }
        
        public static string FieldNameActiveFlag
        {
            get 
            {
                return "ActiveFlag";
            }
        }
        
        #endregion
        /// <summary>
        /// Follows the "StudyTestGroups - TestGroupSupplements" relation. It returns null when the
        /// lookup finds nothing, and otherwise a StudyTestGroupsRow created without the Obj rowset
        /// check.
        /// </summary>
        public StudyTestGroupsRow GetStudyTestGroupsRow()
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StudyTestGroups - TestGroupSupplements");
            return row == null ? null : new StudyTestGroupsRow(row);
        }
    }
}
