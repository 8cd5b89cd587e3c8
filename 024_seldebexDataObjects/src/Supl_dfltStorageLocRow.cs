/*
 * Typed view over one Supl_dfltStorageLoc row: an int storage-location key at ordinal 0 and a
 * string description at ordinal 1. It reads and writes through the shared C1DataRow and is created
 * through the name-checking Obj.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_dfltStorageLocRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_dfltStorageLocRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_dfltStorageLocRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_dfltStorageLoc"))
				return new Supl_dfltStorageLocRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_dfltStorageLoc"; }
		}

		public int StorageLocationKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsStorageLocationKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Stores a database null in the key column. IsStorageLocationKeyNull then reports it, so
		/// check that before reading the int property.
		/// </summary>
		public void SetStorageLocationKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameStorageLocationKey
		{
			get { return "StorageLocationKey"; }
		}

		public string StorageLocationDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsStorageLocationDescNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetStorageLocationDescNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameStorageLocationDesc
		{
			get { return "StorageLocationDesc"; }
		}
   }
}
