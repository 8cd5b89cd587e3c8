/*
 * Wraps one Supl_Manufacturer row from ds_supplements. The static Obj factory checks the row's
 * rowset before wrapping, and the key and description columns are then read and written by
 * positions 0 and 1, with separate calls to test or set a database null.
 */
namespace seldebex.DataObjects.ds_supplements
{
	using System;
	using C1.Data;

	//****************
	// row wrapper

	public class Supl_ManufacturerRow
	{
		private C1DataRow _c1DataRow;

		internal Supl_ManufacturerRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_ManufacturerRow Obj(C1DataRow c1DataRow)
		{
			// Both the dataset and rowset names must match; anything else, including a null row,
			// returns null.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_supplements", @"Supl_Manufacturer")) return null;
			return new Supl_ManufacturerRow(c1DataRow);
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
				return "Supl_Manufacturer";
			}
		}

		//--------------
		// Fields

		public Int32 ManufacturerKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public Boolean IsManufacturerKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetManufacturerKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameManufacturerKey
		{
			get
			{
				return "ManufacturerKey";
			}
		}

		//-------------

		public String ManufacturerDesc
		{
			get
			{
				// Reads by ordinal 1, so the property depends on column order rather than on the
				// name in FieldNameManufacturerDesc.
				return (String)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public Boolean IsManufacturerDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetManufacturerDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameManufacturerDesc
		{
			get
			{
				return "ManufacturerDesc";
			}
		}

	}

}
