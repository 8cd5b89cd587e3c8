/*
 * Wraps a raw Supl_Claims row from ds_supplements in typed accessors. Obj checks and wraps the
 * row, and each property reads or writes a column by its ordinal. The IsXNull and SetXNull pairs
 * handle database nulls, which the typed getters cannot express.
 */
namespace seldebex.DataObjects.ds_supplements
{
	using System;
	using C1.Data;

	//****************
	// row wrapper

	public class Supl_ClaimsRow
	{
		private C1DataRow _c1DataRow;

		internal Supl_ClaimsRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_ClaimsRow Obj(C1DataRow c1DataRow)
		{
			// Gives null rather than throwing for a missing row or one from another rowset; the
			// internal constructor above skips this check.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_supplements", @"Supl_Claims")) return null;
			return new Supl_ClaimsRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}

		//-----------------
		// table/view name

		public static string TableViewName
		{
			get
			{
				return "Supl_Claims";
			}
		}

		//--------------
		// Fields

		public Int32 ClaimKey
		{
			get
			{
				// Column 0 by position, so reordering the rowset's columns breaks this accessor
				// even though FieldNameClaimKey still matches.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public Boolean IsClaimKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetClaimKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameClaimKey
		{
			get
			{
				return "ClaimKey";
			}
		}

		//-------------

		public String ClaimDesc
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public Boolean IsClaimDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetClaimDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameClaimDesc
		{
			get
			{
				return "ClaimDesc";
			}
		}

	}

}
