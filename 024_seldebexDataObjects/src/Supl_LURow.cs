/*
 * Typed view over one Supl_LU row: an int supplement key at ordinal 0 and a string name at ordinal
 * 1. Both are read and written through the wrapped C1DataRow, with Obj as the name-checked
 * factory.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_LURow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_LURow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_LURow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Obj returns null both for a null row and for one from a different rowset, so the two
			// cases cannot be told apart from the result.
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_LU"))
				return new Supl_LURow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_LU"; }
		}

		public int SupplementKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSupplementKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetSupplementKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameSupplementKey
		{
			get { return "SupplementKey"; }
		}

		public string SupplementName
		{
			// The name is read by position 1, so a column inserted before it in the rowset would
			// shift what this returns.
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSupplementNameNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetSupplementNameNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameSupplementName
		{
			get { return "SupplementName"; }
		}
   }
}
