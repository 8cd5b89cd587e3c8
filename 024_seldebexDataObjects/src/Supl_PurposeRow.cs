/*
 * Typed view over one Supl_Purpose row: an int purpose key at ordinal 0 and a string description
 * at ordinal 1. It reads and writes through the wrapped C1DataRow, with Obj as the rowset-checked
 * way to create it.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_PurposeRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_PurposeRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_PurposeRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Purpose"))
				return new Supl_PurposeRow(c1DataRow);
			else
				return null;
		}
		/// <summary>
		/// Exposes the wrapped row itself, so changes made through it bypass these typed accessors
		/// but land in the same data.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Purpose"; }
		}

		public int PurposeKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsPurposeKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetPurposeKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNamePurposeKey
		{
			get { return "PurposeKey"; }
		}

		public string PurposeDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsPurposeDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetPurposeDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNamePurposeDesc
		{
			get { return "PurposeDesc"; }
		}
   }
}
