/*
 * Wraps one Stud_Supplements row of the ds_testgroups set with typed access to four columns: an
 * int key at ordinal 0 and three text columns at 1 to 3. It has no relation methods, so it only
 * reads and writes its own row. Obj is the checked way in and returns null for a null row or a row
 * from another rowset.
 */
using C1.Data;


namespace ixnolix.DataObjects.ds_testgroups
{
	public class Stud_SupplementsRow
	{
		private C1DataRow _c1DataRow;

		internal Stud_SupplementsRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static Stud_SupplementsRow Obj( C1DataRow c1DataRow )
		{
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_testgroups", @"Stud_Supplements") )
			{
				return null;
			}
			return new Stud_SupplementsRow(c1DataRow);
		}

		public C1DataRow Row 
		{ 
			get 
			{ 
				return _c1DataRow; 
			}
		}


		public static string TableViewName { get { return @"Stud_Supplements";}}

		public int SupplementKey 
		{ 		
			get 
			{
				// Unboxing fails if column 0 holds anything but an int. IsSupplementKeyNull tests
				// for null without reading the value.
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}
			set 
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSupplementKey { get { return "SupplementKey"; } }

		public string SupplementName 
		{ 		
			get 
			{
				return (string) _c1DataRow.GetFieldValueNotNull(1);
			}
			set 
			{
				// The setter passes the value straight to SetFieldValue with no checks here.
				// Clearing the column goes through SetSupplementNameNull instead.
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsSupplementNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSupplementNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSupplementName { get { return "SupplementName"; } }

		public string ManufacturerDesc 
		{ 		
			get 
			{
				return (string) _c1DataRow.GetFieldValueNotNull(2);
			}
			set 
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsManufacturerDescNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetManufacturerDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameManufacturerDesc { get { return "ManufacturerDesc"; } }

		public string SupplementManufDesc 
		{ 		
			get 
			{
				return (string) _c1DataRow.GetFieldValueNotNull(3);
			}
			set 
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsSupplementManufDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetSupplementManufDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Paired with ordinal 3 above; like the other FieldName properties, it only returns the
		/// column name as text.
		/// </summary>
		public static string FieldNameSupplementManufDesc { get { return "SupplementManufDesc"; } }

	}
}
