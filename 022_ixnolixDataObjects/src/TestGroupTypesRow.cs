/*
 * Wraps one C1DataRow from the TestGroupTypes rowset and exposes five columns as typed properties
 * at fixed ordinals 0 to 4: an int key, a string description and three bool flags. Obj checks the
 * rowset name before wrapping. Each column has the same getter, setter, null test, null writer and
 * name-literal set. GetStudyTestGroupsRows walks down to the StudyTestGroups children through a
 * named relation, and that relation name is also published as a static property.
 */
using System.Timers;
using System.Data.Common;
using System.Data.SqlClient;

using C1.Data;

namespace ixnolix.DataObjects
{
    /// <summary>
    ///This object represents the properties and methods of a TestGroupTypes.
    ///</summary>
    public class TestGroupTypesRow
    {
        /// <summary>
        /// Every accessor and GetStudyTestGroupsRows go through this reference. Nothing in the
        /// class copies or caches column values.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal TestGroupTypesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static TestGroupTypesRow Obj(C1.Data.C1DataRow row)
        {
            // Returns null for a null row or for any rowset other than TestGroupTypes, so callers
            // must check the result.
            return row == null || !row.CheckFullRowsetName("", "TestGroupTypes") ? null : new TestGroupTypesRow(row);
        }

        public C1.Data.C1DataRow Row
	    {
		    get { return _c1DataRow; }
	    }
	    
        public static string TableName
	    {
		    get { return "TestGroupTypes"; }
	    }
	    
	    #region ColumnTestGroupTypeKey
        
        /// <summary>
        /// The key sits at ordinal 0, and the three flags follow at 2, 3 and 4. Reordering the
        /// rowset's columns would move each flag onto another column.
        /// </summary>
        private const int ColumnIndexTestGroupTypeKey = 0;
        
        public int TestGroupTypeKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexTestGroupTypeKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexTestGroupTypeKey, value);
            }
        }
        
        public bool IsTestGroupTypeKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexTestGroupTypeKey);
        }
        
        public void SetTestGroupTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexTestGroupTypeKey);
        }
        
        public static string FieldNameTestGroupTypeKey
        {
            get 
            {
                return "TestGroupTypeKey";
            }
        }
        
        #endregion
        
        #region ColumnTestGroupTypeDesc
        
        private const int ColumnIndexTestGroupTypeDesc = 1;
        
        public string TestGroupTypeDesc
        {
            get
            {
                // The string cast passes the stored description through unchanged. Use
                // IsTestGroupTypeDescNull to detect a database null before relying on the value.
                return (string) _c1DataRow.GetFieldValueNotNull(ColumnIndexTestGroupTypeDesc);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexTestGroupTypeDesc, value);
            }
        }
        
        public bool IsTestGroupTypeDescNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexTestGroupTypeDesc);
        }
        
        public void SetTestGroupTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexTestGroupTypeDesc);
        }
        
        public static string FieldNameTestGroupTypeDesc
        {
            get 
            {
                return "TestGroupTypeDesc";
            }
        }
        
        #endregion
        
        #region ColumnActiveFlag
        
        private const int ColumnIndexActiveFlag = 2;
        
        public bool ActiveFlag
        {
            get
            {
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
        
        #region ColumnTestgroupFlag
        
        /// <summary>
        /// The column is spelled TestgroupFlag, with a lowercase g. FieldNameTestgroupFlag returns
        /// that exact spelling.
        /// </summary>
        private const int ColumnIndexTestgroupFlag = 3;
        
        public bool TestgroupFlag
        {
            get
            {
                // Each of the three flag getters unboxes to bool independently. A null in one flag
                // does not affect reading the others, but each needs its own IsXNull check.
                return (bool) _c1DataRow.GetFieldValueNotNull(ColumnIndexTestgroupFlag);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexTestgroupFlag, value);
            }
        }
        
        public bool IsTestgroupFlagNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexTestgroupFlag);
        }
        
        public void SetTestgroupFlagNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexTestgroupFlag);
        }
        
        public static string FieldNameTestgroupFlag
        {
            get 
            {
                return "TestgroupFlag";
            }
        }
        
        #endregion
        
        #region ColumnControlGroupFlag
        
        private const int ColumnIndexControlGroupFlag = 4;
        
        public bool ControlGroupFlag
        {
            get
            {
                return (bool) _c1DataRow.GetFieldValueNotNull(ColumnIndexControlGroupFlag);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexControlGroupFlag, value);
            }
        }
        
        public bool IsControlGroupFlagNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexControlGroupFlag);
        }
        
        public void SetControlGroupFlagNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexControlGroupFlag);
        }
        
        public static string FieldNameControlGroupFlag
        {
            get 
            {
                return "ControlGroupFlag";
            }
        }
        
        #endregion
        /// <summary>
        /// Wraps each child returned by the "TestGroupTypes - StudyTestGroups" relation, keeping
        /// their order. For example, two child rows give a two-element array, and zero children
        /// give an empty array.
        /// </summary>
        public StudyTestGroupsRow[] GetStudyTestGroupsRows()
        {
            C1.Data.C1DataRow[] rowArray = _c1DataRow.GetChildRows("TestGroupTypes - StudyTestGroups");
            int rowCount = rowArray.Length;
            StudyTestGroupsRow[] returnArray = new StudyTestGroupsRow[rowCount];
            for(int rowIndex = 0; rowIndex < rowCount; rowIndex++)
            {
                returnArray[rowIndex] = new StudyTestGroupsRow(rowArray[rowIndex]);
            }
            return returnArray;
        }

        /// <summary>
        /// Holds the same literal that GetStudyTestGroupsRows passes to GetChildRows, though the
        /// method does not read this property. Keep both in step.
        /// </summary>
        public static string RelationNameTestGroupTypes___StudyTestGroups
        {
            get {
                return "TestGroupTypes - StudyTestGroups";
            }
        }
    }
}
