/*
 * Wraps one TestGroupSubjects row of ds_testgroups with typed access to six columns at ordinals 0
 * to 5, and leads back to the owning test group. GetStudyTestGroupsRow finds the parent through
 * the same relation that StudyTestGroupsRow uses to list its subjects, so the two classes walk one
 * link from opposite ends. Obj checks the rowset name before wrapping.
 */
using System;
using C1.Data;


namespace ixnolix.DataObjects.ds_testgroups
{
	public class TestGroupSubjectsRow
	{
		private C1DataRow _c1DataRow;

		internal TestGroupSubjectsRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static TestGroupSubjectsRow Obj( C1DataRow c1DataRow )
		{
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_testgroups", @"TestGroupSubjects") )
			{
				return null;
			}
			return new TestGroupSubjectsRow(c1DataRow);
		}

		public C1DataRow Row 
		{ 
			get 
			{ 
				return _c1DataRow; 
			}
		}


		public static string TableViewName { get { return @"TestGroupSubjects";}}

		public int TestGroupSubjectKey 
		{ 		
			get 
			{
				// The column order here is key, ActiveFlag, StudyTestGroupKey, AthleteKey,
				// StartDate, StudyKey. Inserting a column into the rowset would shift every index
				// after it.
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}
			set 
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsTestGroupSubjectKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetTestGroupSubjectKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }

		public bool ActiveFlag 
		{ 		
			get 
			{
				return (bool) _c1DataRow.GetFieldValueNotNull(1);
			}
			set 
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

		public int StudyTestGroupKey 
		{ 		
			get 
			{
				// Holds the owning group's key as a plain value. GetStudyTestGroupsRow finds the
				// parent through the relation, not by reading this column.
				return (int) _c1DataRow.GetFieldValueNotNull(2);
			}
			set 
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsStudyTestGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetStudyTestGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameStudyTestGroupKey { get { return "StudyTestGroupKey"; } }

		public int AthleteKey 
		{ 		
			get 
			{
				return (int) _c1DataRow.GetFieldValueNotNull(3);
			}
			set 
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }

		public DateTime StartDate 
		{ 		
			get 
			{
				// Unboxing to DateTime fails on any other stored type, so use IsStartDateNull to
				// test for an empty date.
				return (DateTime) _c1DataRow.GetFieldValueNotNull(4);
			}
			set 
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsStartDateNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetStartDateNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameStartDate { get { return "StartDate"; } }

		public int StudyKey 
		{ 		
			get 
			{
				return (int) _c1DataRow.GetFieldValueNotNull(5);
			}
			set 
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsStudyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetStudyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameStudyKey { get { return "StudyKey"; } }


		public StudyTestGroupsRow GetStudyTestGroupsRow()
		{
			// This relation literal is shared with StudyTestGroupsRow.GetTestGroupSubjectsRows.
			// When the row has no parent, the method returns null.
			C1DataRow relatedRow = _c1DataRow.GetParentRow(@"StudyTestGroups - TestGroupSubjects");
			return relatedRow == null ? null : new StudyTestGroupsRow(relatedRow);
		}

	}
}
