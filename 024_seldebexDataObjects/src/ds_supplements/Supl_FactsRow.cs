/*
 * Gives typed access to one Supl_Facts row of ds_supplements. Obj validates and wraps a raw
 * C1DataRow, and the three columns at ordinals 0 to 2 are exposed as properties. Each property has
 * a null test, a null setter and a static column-name string.
 */
namespace seldebex.DataObjects.ds_supplements
{
	using System;
	using C1.Data;

	//****************
	// row wrapper

	public class Supl_FactsRow
	{
		private C1DataRow _c1DataRow;

		internal Supl_FactsRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_FactsRow Obj(C1DataRow c1DataRow)
		{
			// A null or foreign row yields null, so a caller must test the result before touching
			// Row or any field.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_supplements", @"Supl_Facts")) return null;
			return new Supl_FactsRow(c1DataRow);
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
				return "Supl_Facts";
			}
		}

		//--------------
		// Fields

		public Int32 FactKey
		{
			get
			{
				// The unboxing cast requires the stored value to be exactly Int32; a boxed value
				// of any other numeric type throws InvalidCastException.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public Boolean IsFactKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetFactKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameFactKey
		{
			get
			{
				return "FactKey";
			}
		}

		//-------------

		public String FactDesc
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

		public Boolean IsFactDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetFactDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameFactDesc
		{
			get
			{
				return "FactDesc";
			}
		}

		//-------------

		public String FactTypeDesc
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Test this before reading FactTypeDesc when the column may hold a database null.
		/// </summary>
		public Boolean IsFactTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetFactTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameFactTypeDesc
		{
			get
			{
				return "FactTypeDesc";
			}
		}

	}

}
