/*
 * Typed view over one supl_ratings row: an int rating key at ordinal 0 and a string description at
 * ordinal 1. Accessors write straight into the wrapped C1DataRow, and Obj is the rowset-checked
 * factory.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class supl_ratingsRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal supl_ratingsRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static supl_ratingsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "supl_ratings"))
				return new supl_ratingsRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "supl_ratings"; }
		}

		public int RatingsKey
		{
			// The key is read by ordinal 0, not by the RatingsKey name, so column order in the
			// rowset decides what this returns.
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsRatingsKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetRatingsKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameRatingsKey
		{
			get { return "RatingsKey"; }
		}

		public string RatingDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsRatingDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetRatingDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameRatingDesc
		{
			get { return "RatingDesc"; }
		}
   }
}
