/*
 * Typed view over one Supl_Facts row with three columns by ordinal: an int key, a fact description
 * and a fact type description. Each property reads through a cast and writes back into the same
 * C1DataRow. Null tests and null setters sit beside each property, and Obj returns null for a null
 * row or one from another rowset.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_FactsRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_FactsRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_FactsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// A row from any rowset other than Supl_Facts makes Obj return null instead of a
			// mismatched wrapper.
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Facts"))
				return new Supl_FactsRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Facts"; }
		}

		public int FactKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsFactKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetFactKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameFactKey
		{
			get { return "FactKey"; }
		}

		public string FactDesc
		{
			// FactDesc and FactTypeDesc are separate string columns at ordinals 1 and 2; swapping
			// the indexes would silently exchange the two values.
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsFactDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetFactDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameFactDesc
		{
			get { return "FactDesc"; }
		}

		public string FactTypeDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsFactTypeDescNull ()
		{ return _c1DataRow.IsFieldValueNull(2); }

		public void SetFactTypeDescNull ()
		{ _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameFactTypeDesc
		{
			get { return "FactTypeDesc"; }
		}
   }
}
