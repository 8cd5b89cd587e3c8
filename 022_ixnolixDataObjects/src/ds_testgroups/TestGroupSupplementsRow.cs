/*
 * Wraps one TestGroupSupplements row of ds_testgroups: four typed columns at ordinals 0 to 3 and a
 * link to the owning test group. Besides its own key, it carries two int keys, SupplementKey and
 * StudyTestgroupKey, and an active flag. GetStudyTestGroupsRow walks up the same relation that
 * StudyTestGroupsRow.GetTestGroupSupplementsRows walks down.
 */
using C1.Data;


namespace ixnolix.DataObjects.ds_testgroups
{
	public class TestGroupSupplementsRow
	{
		private C1DataRow _c1DataRow;

		internal TestGroupSupplementsRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static TestGroupSupplementsRow Obj( C1DataRow c1DataRow )
		{
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_testgroups", @"TestGroupSupplements") )
			{
				return null;
			}
			return new TestGroupSupplementsRow(c1DataRow);
		}

		public C1DataRow Row 
		{ 
			get 
			{ 
				return _c1DataRow; 
			}
		}


		public static string TableViewName { get { return @"TestGroupSupplements";}}

		public int TestgroupSupplementKey 
		{ 		
			get 
			{
				// Read at position 0. The member name is spelled TestgroupSupplementKey, and the
				// FieldName property for it returns that same spelling.
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}
			set 
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsTestgroupSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetTestgroupSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameTestgroupSupplementKey { get { return "TestgroupSupplementKey"; } }

		public int SupplementKey 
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

		public bool IsSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSupplementKey { get { return "SupplementKey"; } }

		public int StudyTestgroupKey 
		{ 		
			get 
			{
				// An int cast on column 2, so reading a null value through this property fails on
				// unboxing; test IsStudyTestgroupKeyNull first.
				return (int) _c1DataRow.GetFieldValueNotNull(2);
			}
			set 
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsStudyTestgroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetStudyTestgroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameStudyTestgroupKey { get { return "StudyTestgroupKey"; } }

		public bool ActiveFlag 
		{ 		
			get 
			{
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


		public StudyTestGroupsRow GetStudyTestGroupsRow()
		{
			// A missing parent gives null; otherwise the parent is wrapped directly, with no
			// rowset check.
			C1DataRow relatedRow = _c1DataRow.GetParentRow(@"StudyTestGroups - TestGroupSupplements");
			return relatedRow == null ? null : new StudyTestGroupsRow(relatedRow);
		}

	}
}
