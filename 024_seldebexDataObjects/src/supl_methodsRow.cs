/*
 * Typed view over one supl_methods row: an int method key at ordinal 0 and a string description at
 * ordinal 1. It reads and writes through the wrapped C1DataRow, and Obj returns null for a null
 * row or one from another rowset.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class supl_methodsRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal supl_methodsRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static supl_methodsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// The rowset name is lowercase here, and Obj passes it to CheckFullRowsetName exactly
			// as written.
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "supl_methods"))
				return new supl_methodsRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "supl_methods"; }
		}

		public int SupplementMethodKey
		{
			// This is an unboxing cast, so only a boxed int succeeds; a boxed short or long throws
			// InvalidCastException.
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSupplementMethodKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetSupplementMethodKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameSupplementMethodKey
		{
			get { return "SupplementMethodKey"; }
		}

		public string SupplementMethodDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSupplementMethodDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetSupplementMethodDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameSupplementMethodDesc
		{
			get { return "SupplementMethodDesc"; }
		}
   }
}
