/*
 * Typed view of one SupplementClaims row in ds_supplements. Obj checks and wraps a raw row, and
 * the six columns at ordinals 0 to 5 become Int32, String or Boolean properties with null helpers
 * and column-name constants. GetSupplementsRow follows the named relation up to the parent
 * Supplements row and wraps it.
 */
namespace seldebex.DataObjects.ds_supplements
{
	using System;
	using C1.Data;

	//****************
	// row wrapper

	public class SupplementClaimsRow
	{
		private C1DataRow _c1DataRow;

		internal SupplementClaimsRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static SupplementClaimsRow Obj(C1DataRow c1DataRow)
		{
			// Only rows whose dataset and rowset names match ds_supplements and SupplementClaims
			// are wrapped; null input or any other rowset gives null.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_supplements", @"SupplementClaims")) return null;
			return new SupplementClaimsRow(c1DataRow);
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
				return "SupplementClaims";
			}
		}

		//--------------
		// Fields

		public Int32 SupplementClaimKey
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

		public Boolean IsSupplementClaimKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSupplementClaimKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSupplementClaimKey
		{
			get
			{
				return "SupplementClaimKey";
			}
		}

		//-------------

		public String SupplementClaimDesc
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

		public Boolean IsSupplementClaimDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSupplementClaimDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSupplementClaimDesc
		{
			get
			{
				return "SupplementClaimDesc";
			}
		}

		//-------------

		public Int32 Supplementkey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public Boolean IsSupplementkeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSupplementkeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSupplementkey
		{
			get
			{
				return "Supplementkey";
			}
		}

		//-------------

		public Int32 ClaimKey
		{
			get
			{
				// ClaimKey sits at ordinal 3 here, not at 0 as in Supl_ClaimsRow, so the same
				// column name maps to a different position in each wrapper.
				return (Int32)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public Boolean IsClaimKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetClaimKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameClaimKey
		{
			get
			{
				return "ClaimKey";
			}
		}

		//-------------

		public Boolean SupplementClaimActiveFlag
		{
			get
			{
				// The stored value must be a boxed Boolean; an integer flag such as 1 would fail
				// this unboxing cast with InvalidCastException.
				return (Boolean)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public Boolean IsSupplementClaimActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetSupplementClaimActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameSupplementClaimActiveFlag
		{
			get
			{
				return "SupplementClaimActiveFlag";
			}
		}

		//-------------

		public Int32 RatingKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		/// <summary>
		/// Check this before reading RatingKey when the column may hold a database null.
		/// </summary>
		public Boolean IsRatingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetRatingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameRatingKey
		{
			get
			{
				return "RatingKey";
			}
		}

		//--------------
		// Relations

		public SupplementsRow GetSupplementsRow()
		{
			// The relation name must equal the string in
			// SupplementsRow.RelationNameSupplements___SupplementClaims, since both sides look the
			// relation up by the same literal; a row with no parent gives null.
			C1DataRow row = _c1DataRow.GetParentRow("Supplements - SupplementClaims");
			// Wraps through the constructor, not Obj, so no rowset-name check is done on the
			// parent row.
			return row == null ? null : new SupplementsRow(row);
		}

	}

}
