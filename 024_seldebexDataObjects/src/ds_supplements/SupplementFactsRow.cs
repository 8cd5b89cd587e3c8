/*
 * Typed wrapper over one SupplementFacts row of ds_supplements. Obj validates and wraps the raw
 * row, and the five columns at positions 0 to 4 are read and written through casts on
 * GetFieldValueNotNull. GetSupplementsRow walks the named relation to the parent Supplements row.
 */
namespace seldebex.DataObjects.ds_supplements
{
	using System;
	using C1.Data;

	//****************
	// row wrapper

	public class SupplementFactsRow
	{
		private C1DataRow _c1DataRow;

		internal SupplementFactsRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static SupplementFactsRow Obj(C1DataRow c1DataRow)
		{
			// Returns null for a null row or one whose rowset is not SupplementFacts, so the
			// result needs a null check.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_supplements", @"SupplementFacts")) return null;
			return new SupplementFactsRow(c1DataRow);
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
				return "SupplementFacts";
			}
		}

		//--------------
		// Fields

		public Int32 SupplementFactKey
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

		public Boolean IsSupplementFactKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSupplementFactKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSupplementFactKey
		{
			get
			{
				return "SupplementFactKey";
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

		public Int32 FactAmount
		{
			get
			{
				// FactAmount is read as Int32, so the stored value must be a boxed Int32; a boxed
				// Decimal or Double here would throw InvalidCastException rather than convert.
				return (Int32)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public Boolean IsFactAmountNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetFactAmountNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameFactAmount
		{
			get
			{
				return "FactAmount";
			}
		}

		//-------------

		public Int32 SupplementKey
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

		public Boolean IsSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameSupplementKey
		{
			get
			{
				return "SupplementKey";
			}
		}

		//-------------

		public Int32 FactKey
		{
			get
			{
				// FactKey is at ordinal 4 here but at 0 in Supl_FactsRow; each wrapper's indices
				// follow its own rowset's column order.
				return (Int32)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public Boolean IsFactKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetFactKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameFactKey
		{
			get
			{
				return "FactKey";
			}
		}

		//--------------
		// Relations

		public SupplementsRow GetSupplementsRow()
		{
			// Looks the parent up by the literal relation name, which must match
			// SupplementsRow.RelationNameSupplements___SupplementFacts; gives null when no parent
			// row exists.
			C1DataRow row = _c1DataRow.GetParentRow("Supplements - SupplementFacts");
			// The parent is wrapped directly, without the rowset check Obj would apply.
			return row == null ? null : new SupplementsRow(row);
		}

	}

}
