/*
 * Typed view over one Supl_Manufacturer row: an int key at ordinal 0 and a string description at
 * ordinal 1. Accessors read and write through the shared C1DataRow, and Obj checks the rowset name
 * before wrapping.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_ManufacturerRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_ManufacturerRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_ManufacturerRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Manufacturer"))
				return new Supl_ManufacturerRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Manufacturer"; }
		}

		public int ManufacturerKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsManufacturerKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetManufacturerKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The FieldName constants give column names for lookups by name. The accessors ignore them
		/// and use ordinals, so the two must be kept in step by hand.
		/// </summary>
		public static string FieldNameManufacturerKey
		{
			get { return "ManufacturerKey"; }
		}

		public string ManufacturerDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsManufacturerDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetManufacturerDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameManufacturerDesc
		{
			get { return "ManufacturerDesc"; }
		}
   }
}
