/*
 * Typed wrapper for a TestGroupSupplResultImages row: its own key, the key of its result row,
 * binary image data, a name and notes in columns 0 to 4. The parent lookup returns the owning
 * TestGroupSupplResultsRow, and that class's GetTestGroupSupplResultImagesRows lists image rows
 * through the same relation name.
 */
namespace ixnolix.DataObjects.ds_supplement_result
{
	public class TestGroupSupplResultImagesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal TestGroupSupplResultImagesRow(C1.Data.C1DataRow aRow)
		{
			_c1DataRow=aRow;
		}
		
		public static TestGroupSupplResultImagesRow Obj(C1.Data.C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName("ds_supplement_result", "TestGroupSupplResultImages"))
			{
				return null;
			}
			return new TestGroupSupplResultImagesRow(aRow);
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		public static string TableViewName
		{
			get { return "TestGroupSupplResultImages";  }
		}
		public int TestGroupSupplResultImageKey
		{
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);		}
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsTestGroupSupplResultImageKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetTestGroupSupplResultImageKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameTestGroupSupplResultImageKey { get { return "TestGroupSupplResultImageKey"; } }

		public int TestGroupSupplResultKey
		{
			// Column 1 holds the parent's key, but GetTestGroupSupplResultsRow navigates by
			// relation and does not read this value.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(1);		}
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsTestGroupSupplResultKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetTestGroupSupplResultKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameTestGroupSupplResultKey { get { return "TestGroupSupplResultKey"; } }

		public byte[] SupplResultImage
		{
			// A reference cast to byte[]; a stored value of any other type throws
			// InvalidCastException. SetSupplResultImageNull marks the column null rather than
			// storing an empty array.
			get { 			return (System.Byte[])_c1DataRow.GetFieldValueNotNull(2);		}
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsSupplResultImageNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetSupplResultImageNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameSupplResultImage { get { return "SupplResultImage"; } }

		public string ImageName
		{
			// The name and notes are separate text columns, 3 and 4, each with its own null check.
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(3);		}
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsImageNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetImageNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameImageName { get { return "ImageName"; } }

		public string ImageNotes
		{
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(4);		}
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		public bool IsImageNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetImageNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameImageNotes { get { return "ImageNotes"; } }

		public TestGroupSupplResultsRow GetTestGroupSupplResultsRow()
		{
			// Returns null when no parent exists; otherwise a new wrapper each call, so wrappers
			// cannot be compared by reference to test whether two of them share a row.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("TestGroupSupplResults - TestGroupSupplResultImages");
			if (row == null)
			{
				return null;
			}
			return new TestGroupSupplResultsRow(row);
		}
	}
}
