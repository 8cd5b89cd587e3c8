/*
 * Typed view over one Supl_Type row: an int type key at ordinal 0 and a string description at
 * ordinal 1. Accessors go straight to the wrapped C1DataRow, and Obj checks the rowset name before
 * wrapping.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_TypeRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_TypeRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_TypeRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Type"))
				return new Supl_TypeRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			// TableName returns the same string Obj checks against, so the two literals must
			// change together.
			get { return "Supl_Type"; }
		}

		public int SupplementTypeKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSupplementTypeKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetSupplementTypeKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameSupplementTypeKey
		{
			get { return "SupplementTypeKey"; }
		}

		public string SupplementTypeDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSupplementTypeDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetSupplementTypeDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameSupplementTypeDesc
		{
			get { return "SupplementTypeDesc"; }
		}
   }
}
