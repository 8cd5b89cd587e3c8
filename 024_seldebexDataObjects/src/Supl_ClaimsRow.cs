/*
 * Typed view over one Supl_Claims row: an int key at ordinal 0 and a string description at ordinal
 * 1, read and written straight through the wrapped C1DataRow, with Obj as the name-checked way to
 * create it.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_ClaimsRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_ClaimsRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// The constructor is internal, so code outside this assembly gets instances only here, and
		/// gets null for a null or foreign row.
		/// </summary>
		public static Supl_ClaimsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Claims"))
				return new Supl_ClaimsRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Claims"; }
		}

		public int ClaimKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsClaimKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetClaimKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameClaimKey
		{
			get { return "ClaimKey"; }
		}

		public string ClaimDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsClaimDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetClaimDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameClaimDesc
		{
			get { return "ClaimDesc"; }
		}
   }
}
