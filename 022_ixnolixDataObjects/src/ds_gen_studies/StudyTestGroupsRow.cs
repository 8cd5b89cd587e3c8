/*
 * Wraps one C1DataRow from the StudyTestGroups rowset of the ds_gen_studies set and exposes its
 * seven columns as typed properties, read and written by column ordinals 0 to 6. Obj is the
 * checked way in: it wraps a row only when its dataset and table names match, while the internal
 * constructor wraps whatever it is given. Each column has a getter and setter pair, an Is…Null
 * test, a Set…Null call and a static field-name string. GetStudiesRow moves up to the parent row
 * through a named relation.
 */
using C1.Data;


namespace ixnolix.DataObjects.ds_gen_studies
{
	public class StudyTestGroupsRow
	{
		/// <summary>
		/// The wrapped row; every accessor reads and writes it directly, so each change lands in
		/// the row itself and this class holds nothing else.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal StudyTestGroupsRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static StudyTestGroupsRow Obj( C1DataRow c1DataRow )
		{
			// A null input and a row from any other dataset or table both give null, so callers
			// must check the result rather than expect an exception.
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_gen_studies", @"StudyTestGroups") )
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
				// The column is read by position, not by name, so the ordinals must match the
				// rowset's column order. The cast unboxes the returned object and fails if the
				// value is not an int, so call IsStudyTestGroupKeyNull first when the column may
				// be empty.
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

		/// <summary>
		/// Gives the column's name as text for code that works by name, while the accessors above
		/// use ordinal 0.
		/// </summary>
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
				// Casting a null reference to string gives null without throwing, unlike the int
				// and bool columns. IsTestGroupNameNull is still the direct null test.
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


		public StudiesRow GetStudiesRow()
		{
			// Looks up the parent through the relation named by this literal and returns null when
			// there is none. The parent is wrapped through its constructor rather than through
			// StudiesRow.Obj, so no rowset-name check runs.
			C1DataRow relatedRow = _c1DataRow.GetParentRow(@"Studies - StudyTestGroups");
			return relatedRow == null ? null : new StudiesRow(relatedRow);
		}

	}
}
