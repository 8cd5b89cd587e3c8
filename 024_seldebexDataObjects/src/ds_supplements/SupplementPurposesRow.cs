/*
 * Gives typed access to one SupplementPurposes row of ds_supplements. Obj checks and wraps the raw
 * row, and the four columns at ordinals 0 to 3 become properties with null helpers and name
 * constants. GetSupplementsRow follows the named relation to the parent Supplements row.
 */
namespace seldebex.DataObjects.ds_supplements
{
	using System;
	using C1.Data;

	//****************
	// row wrapper

	public class SupplementPurposesRow
	{
		private C1DataRow _c1DataRow;

		internal SupplementPurposesRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static SupplementPurposesRow Obj(C1DataRow c1DataRow)
		{
			// A null row or a row from another rowset gives null instead of an exception.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_supplements", @"SupplementPurposes")) return null;
			return new SupplementPurposesRow(c1DataRow);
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
				return "SupplementPurposes";
			}
		}

		//--------------
		// Fields

		public Int32 SupplementPurposeKey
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

		public Boolean IsSupplementPurposeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSupplementPurposeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSupplementPurposeKey
		{
			get
			{
				return "SupplementPurposeKey";
			}
		}

		//-------------

		public String SupplementPurposeNotes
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

		/// <summary>
		/// Test here before reading SupplementPurposeNotes when the column may hold a database
		/// null.
		/// </summary>
		public Boolean IsSupplementPurposeNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSupplementPurposeNotesNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSupplementPurposeNotes
		{
			get
			{
				return "SupplementPurposeNotes";
			}
		}

		//-------------

		public Int32 SupplementKey
		{
			get
			{
				// Ordinal 2 here, while SupplementKey sits at 0 in SupplementsRow and at 3 in
				// SupplementFactsRow, so indices must not be copied between wrappers.
				return (Int32)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public Boolean IsSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSupplementKey
		{
			get
			{
				return "SupplementKey";
			}
		}

		//-------------

		public Int32 PurposeKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public Boolean IsPurposeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetPurposeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNamePurposeKey
		{
			get
			{
				return "PurposeKey";
			}
		}

		//--------------
		// Relations

		public SupplementsRow GetSupplementsRow()
		{
			// The literal must stay identical to
			// SupplementsRow.RelationNameSupplements___SupplementPurposes; a null result means the
			// row has no parent and is passed back as null.
			C1DataRow row = _c1DataRow.GetParentRow("Supplements - SupplementPurposes");
			// Wrapped through the constructor, skipping Obj's rowset check.
			return row == null ? null : new SupplementsRow(row);
		}

	}

}
