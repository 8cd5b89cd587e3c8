/*
 * Typed view over one Supl_Conserve row: an int method key at ordinal 0 and its string description
 * at ordinal 1. Reads cast the raw field value, writes go straight into the shared C1DataRow, and
 * Obj returns null unless the row comes from this rowset.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_ConserveRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_ConserveRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_ConserveRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Conserve"))
				return new Supl_ConserveRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Conserve"; }
		}

		public int ConservationMethodKey
		{
			// The ordinal, not the column name, selects the field, so if the rowset's column order
			// changes, these indexes must change with it.
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsConservationMethodKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetConservationMethodKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameConservationMethodKey
		{
			get { return "ConservationMethodKey"; }
		}

		public string ConservationMethodDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		/// <summary>
		/// Lets callers test for a database null before reading the property, whose getter fetches
		/// through GetFieldValueNotNull.
		/// </summary>
		public bool IsConservationMethodDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetConservationMethodDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameConservationMethodDesc
		{
			get { return "ConservationMethodDesc"; }
		}
   }
}
