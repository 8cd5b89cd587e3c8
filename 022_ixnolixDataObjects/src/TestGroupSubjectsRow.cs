/*
 * Wraps one C1DataRow from the TestGroupSubjects rowset and exposes its six columns as typed
 * properties at fixed ordinals: int keys, a bool flag and a DateTime. Obj checks the rowset name
 * before wrapping. The column regions all follow the same pattern: an unboxing getter, a
 * pass-through setter, an IsXNull test, a SetXNull writer and a FieldName literal. Two methods at
 * the end walk up to the parent Studies and StudyTestGroups rows, each by its relation name, and
 * return null when no parent is found.
 */
using System;
using System.Timers;
using System.Data.Common;
using System.Data.SqlClient;

using C1.Data;

namespace ixnolix.DataObjects
{
    /// <summary>
    ///This object represents the properties and methods of a TestGroupSubjects.
    ///</summary>
    public class TestGroupSubjectsRow
    {
        /// <summary>
        /// The only state in the class; every accessor goes through it. It is assigned once, in the
        /// constructor.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        internal TestGroupSubjectsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static TestGroupSubjectsRow Obj(C1.Data.C1DataRow row)
        {
            // Null, or a row from any rowset other than TestGroupSubjects, yields null. Callers
            // must null-check the result before using it.
            return row == null || !row.CheckFullRowsetName("", "TestGroupSubjects") ? null : new TestGroupSubjectsRow(row);
        }

        public C1.Data.C1DataRow Row
	    {
		    get { return _c1DataRow; }
	    }
	    
        public static string TableName
	    {
		    get { return "TestGroupSubjects"; }
	    }
	    
	    #region ColumnTestGroupSubjectKey
        
        private const int ColumnIndexTestGroupSubjectKey = 0;
        
        public int TestGroupSubjectKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexTestGroupSubjectKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexTestGroupSubjectKey, value);
            }
        }
        
        public bool IsTestGroupSubjectKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexTestGroupSubjectKey);
        }
        
        public void SetTestGroupSubjectKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexTestGroupSubjectKey);
        }
        
        public static string FieldNameTestGroupSubjectKey
        {
            get 
            {
                return "TestGroupSubjectKey";
            }
        }
        
        #endregion
        
        #region ColumnActiveFlag
        
        /// <summary>
        /// Ordinal 1 sits between the key column and StudyTestGroupKey. All three IsActiveFlagNull,
        /// SetActiveFlagNull and the property depend on it.
        /// </summary>
        private const int ColumnIndexActiveFlag = 1;
        
        public bool ActiveFlag
        {
            get
            {
                // The unbox only accepts a boxed bool. A numeric 0/1 stored in the row would throw
                // InvalidCastException rather than be read as false or true.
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
        
        #region ColumnStudyTestGroupKey
        
        private const int ColumnIndexStudyTestGroupKey = 2;
        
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
        
        #region ColumnAthleteKey
        
        private const int ColumnIndexAthleteKey = 3;
        
        public int AthleteKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexAthleteKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexAthleteKey, value);
            }
        }
        
        public bool IsAthleteKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexAthleteKey);
        }
        
        public void SetAthleteKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexAthleteKey);
        }
        
        public static string FieldNameAthleteKey
        {
            get 
            {
                return "AthleteKey";
            }
        }
        
        #endregion
        
        #region ColumnStartDate
        
        private const int ColumnIndexStartDate = 4;
        
        public DateTime StartDate
        {
            get
            {
                // The stored DateTime is returned exactly as held. No time-zone or date-only
                // adjustment happens in this getter, and a database null has to be tested with
                // IsStartDateNull first.
                return (DateTime) _c1DataRow.GetFieldValueNotNull(ColumnIndexStartDate);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexStartDate, value);
            }
        }
        
        public bool IsStartDateNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexStartDate);
        }
        
        public void SetStartDateNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexStartDate);
        }
        
        public static string FieldNameStartDate
        {
            get 
            {
                return "StartDate";
            }
        }
        
        #endregion
        
        #region ColumnStudyKey
        
        /// <summary>
        /// StudyKey is held here as its own column at ordinal 5. GetStudiesRow reaches the parent
        /// through the relation, not by reading this value.
        /// </summary>
        private const int ColumnIndexStudyKey = 5;
        
        public int StudyKey
        {
            get
            {
                return (int) _c1DataRow.GetFieldValueNotNull(ColumnIndexStudyKey);
            }
            set
            {
                _c1DataRow.SetFieldValue(ColumnIndexStudyKey, value);
            }
        }
        
        public bool IsStudyKeyNull() 
        {
            return _c1DataRow.IsFieldValueNull(ColumnIndexStudyKey);
        }
        
        public void SetStudyKeyNull()
        {
            _c1DataRow.SetFieldValueNull(ColumnIndexStudyKey);
        }
        
        public static string FieldNameStudyKey
        {
            get 
            {
                return "StudyKey";
            }
        }
        
        #endregion
        /// <summary>
        /// Asks the wrapped row for its parent through the "Studies - TestGroupSubjects" relation.
        /// A null lookup returns null; otherwise each call builds a new StudiesRow, so wrapper
        /// references differ from call to call.
        /// </summary>
        public StudiesRow GetStudiesRow()
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Studies - TestGroupSubjects");
            return row == null ? null : new StudiesRow(row);
        }
        
        /// <summary>
        /// Works the same way as GetStudiesRow but follows the "StudyTestGroups -
        /// TestGroupSubjects" relation. It uses the internal constructor, so the parent skips the
        /// Obj rowset check.
        /// </summary>
        public StudyTestGroupsRow GetStudyTestGroupsRow()
        {
            C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StudyTestGroups - TestGroupSubjects");
            return row == null ? null : new StudyTestGroupsRow(row);
        }
    }
}
