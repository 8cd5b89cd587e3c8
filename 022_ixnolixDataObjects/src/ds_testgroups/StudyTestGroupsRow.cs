/*
 * Wraps one StudyTestGroups row of the ds_testgroups set: seven typed columns at ordinals 0 to 6,
 * plus navigation both ways through named relations. GetTestGroupSubjectsRows and
 * GetTestGroupSupplementsRows collect the child rows and wrap each one. GetTestgrp_StudiesRow
 * returns the parent study, or null when there is none. The child wrappers point back to this
 * class through the same relation names, so those strings tie the four row classes together. A
 * class with the same name in ds_gen_studies has the same columns but a different parent relation,
 * and Obj tells the two apart by dataset name.
 */
using C1.Data;


namespace ixnolix.DataObjects.ds_testgroups
{
	public class StudyTestGroupsRow
	{
		private C1DataRow _c1DataRow;

		internal StudyTestGroupsRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static StudyTestGroupsRow Obj( C1DataRow c1DataRow )
		{
			// The dataset name ds_testgroups is what separates these rows from the ds_gen_studies
			// StudyTestGroups rowset, which has the same table name.
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_testgroups", @"StudyTestGroups") )
			{
				return null;
			}
			return new StudyTestGroupsRow(c1DataRow);
		}

		public C1DataRow Row 
		{ 
			get 
			{ 
				return _c1DataRow; 
			}
		}


		public static string TableViewName { get { return @"StudyTestGroups";}}

		public int StudyTestGroupKey 
		{ 		
			get 
			{
				// The value comes from position 0, and the unboxing cast fails if it is not an
				// int. Check IsStudyTestGroupKeyNull when the key may be empty.
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}
			set 
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsStudyTestGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetStudyTestGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameStudyTestGroupKey { get { return "StudyTestGroupKey"; } }

		public int StudyKey 
		{ 		
			get 
			{
				return (int) _c1DataRow.GetFieldValueNotNull(1);
			}
			set 
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsStudyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetStudyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameStudyKey { get { return "StudyKey"; } }

		public string TestGroupName 
		{ 		
			get 
			{
				return (string) _c1DataRow.GetFieldValueNotNull(2);
			}
			set 
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsTestGroupNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetTestGroupNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameTestGroupName { get { return "TestGroupName"; } }

		public bool ActiveFlag 
		{ 		
			get 
			{
				// The bool column unboxes the same way as the int columns. A null ActiveFlag has
				// to be detected with IsActiveFlagNull rather than by reading this property.
				return (bool) _c1DataRow.GetFieldValueNotNull(3);
			}
			set 
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

		public string Notes 
		{ 		
			get 
			{
				return (string) _c1DataRow.GetFieldValueNotNull(4);
			}
			set 
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameNotes { get { return "Notes"; } }

		public int SeqNo 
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

		public bool IsSeqNoNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetSeqNoNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameSeqNo { get { return "SeqNo"; } }

		public int TestGroupTypeKey 
		{ 		
			get 
			{
				return (int) _c1DataRow.GetFieldValueNotNull(6);
			}
			set 
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsTestGroupTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetTestGroupTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameTestGroupTypeKey { get { return "TestGroupTypeKey"; } }



		public TestGroupSubjectsRow[] GetTestGroupSubjectsRows()
		{
			// The children are found by relation name, and each is wrapped through the internal
			// constructor, so no rowset check runs on them.
			C1DataRow[] relatedRows = _c1DataRow.GetChildRows(@"StudyTestGroups - TestGroupSubjects");
			int len = relatedRows.Length;
			TestGroupSubjectsRow[] outVal = new TestGroupSubjectsRow[len];
			unchecked
			{
				for(int i = 0; i < len; i++)
				{
					outVal[i] = new TestGroupSubjectsRow(relatedRows[i]);
				}
			}
			return outVal;
		}

		/// <summary>
		/// Same text as the literal in GetTestGroupSubjectsRows and in
		/// TestGroupSubjectsRow.GetStudyTestGroupsRow; all three must change together.
		/// </summary>
		public static string RelationNameStudyTestGroups___TestGroupSubjects { get { return @"StudyTestGroups - TestGroupSubjects"; } }

		public TestGroupSupplementsRow[] GetTestGroupSupplementsRows()
		{
			// Same pattern as the subjects method: one wrapper per child row, with order and count
			// kept. For example, three supplement rows give an array of three.
			C1DataRow[] relatedRows = _c1DataRow.GetChildRows(@"StudyTestGroups - TestGroupSupplements");
			int len = relatedRows.Length;
			TestGroupSupplementsRow[] outVal = new TestGroupSupplementsRow[len];
			unchecked
			{
				for(int i = 0; i < len; i++)
				{
					outVal[i] = new TestGroupSupplementsRow(relatedRows[i]);
				}
			}
			return outVal;
		}

		public static string RelationNameStudyTestGroups___TestGroupSupplements { get { return @"StudyTestGroups - TestGroupSupplements"; } }

		public Testgrp_StudiesRow GetTestgrp_StudiesRow()
		{
			// This relation links Testgrp_Studies down to this table. A row with no parent gives
			// null instead of a wrapper.
			C1DataRow relatedRow = _c1DataRow.GetParentRow(@"Testgrp_Studies - StudyTestGroups");
			return relatedRow == null ? null : new Testgrp_StudiesRow(relatedRow);
		}

	}
}
