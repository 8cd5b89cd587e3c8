/*
 * Wraps one TestGrp_Types row of ds_testgroups, giving typed access to an int key at ordinal 0 and
 * a text description at ordinal 1. It has no relation methods, and Obj returns null for a null row
 * or a row from another rowset.
 */
using C1.Data;


namespace ixnolix.DataObjects.ds_testgroups
{
	public class TestGrp_TypesRow
	{
		private C1DataRow _c1DataRow;

		internal TestGrp_TypesRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static TestGrp_TypesRow Obj( C1DataRow c1DataRow )
		{
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_testgroups", @"TestGrp_Types") )
			{
				return null;
			}
			return new TestGrp_TypesRow(c1DataRow);
		}

		public C1DataRow Row 
		{ 
			get 
			{ 
				return _c1DataRow; 
			}
		}


		public static string TableViewName { get { return @"TestGrp_Types";}}

		public int TestGroupTypeKey 
		{ 		
			get 
			{
				// StudyTestGroupsRow keeps a TestGroupTypeKey column at its ordinal 6 but has no
				// method that navigates to this table, so callers must match the keys themselves.
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}
			set 
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsTestGroupTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetTestGroupTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameTestGroupTypeKey { get { return "TestGroupTypeKey"; } }

		public string TestGroupTypeDesc 
		{ 		
			get 
			{
				// A null reference returned here casts to a null string without throwing;
				// IsTestGroupTypeDescNull is the explicit null test.
				return (string) _c1DataRow.GetFieldValueNotNull(1);
			}
			set 
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsTestGroupTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetTestGroupTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameTestGroupTypeDesc { get { return "TestGroupTypeDesc"; } }

	}
}
