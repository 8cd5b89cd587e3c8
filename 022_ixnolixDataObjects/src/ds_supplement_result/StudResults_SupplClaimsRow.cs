/*
 * Typed wrapper for a StudResults_SupplClaims row: a claim key, a study key, a test-group key and
 * three text columns in positions 0 to 5, plus a lookup of the parent StudResult_testgroupInfo
 * row. Reads and writes go through the stored row by ordinal, so each property depends on the
 * rowset keeping this column order. Obj checks the rowset name before wrapping.
 */
namespace ixnolix.DataObjects.ds_supplement_result
{
	public class StudResults_SupplClaimsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal StudResults_SupplClaimsRow(C1.Data.C1DataRow aRow)
		{
			_c1DataRow=aRow;
		}
		
		public static StudResults_SupplClaimsRow Obj(C1.Data.C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName("ds_supplement_result", "StudResults_SupplClaims"))
			{
				return null;
			}
			return new StudResults_SupplClaimsRow(aRow);
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		public static string TableViewName
		{
			get { return "StudResults_SupplClaims";  }
		}
		public int SupplementClaimKey
		{
			// TestGroupSupplResultsRow has a same-named key in its column 3; no code shown here
			// joins on it.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);		}
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsSupplementClaimKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetSupplementClaimKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSupplementClaimKey { get { return "SupplementClaimKey"; } }

		public int StudyKey
		{
			// Columns 0, 1 and 2 are all Int32, so mixing up their indexes would go unnoticed at
			// run time.
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(1);		}
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsStudyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetStudyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameStudyKey { get { return "StudyKey"; } }

		public int StudyTestGroupKey
		{
			get { 			return (System.Int32)_c1DataRow.GetFieldValueNotNull(2);		}
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsStudyTestGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetStudyTestGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameStudyTestGroupKey { get { return "StudyTestGroupKey"; } }

		public string SupplementName
		{
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(3);		}
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsSupplementNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetSupplementNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameSupplementName { get { return "SupplementName"; } }

		public string Supplement_Claim
		{
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(4);		}
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		public bool IsSupplement_ClaimNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetSupplement_ClaimNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		/// <summary>
		/// The column name "Supplement Claim" contains a space where the property name has an
		/// underscore; code that looks up the column by name must use this string.
		/// </summary>
		public static string FieldNameSupplement_Claim { get { return "Supplement Claim"; } }

		public string ClaimDesc
		{
			// Column 5, the last one, is separate from column 4, so setting one of these two text
			// columns leaves the other unchanged.
			get { 			return (System.String)_c1DataRow.GetFieldValueNotNull(5);		}
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		public bool IsClaimDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetClaimDescNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameClaimDesc { get { return "ClaimDesc"; } }

		public StudResult_testgroupInfoRow GetStudResult_testgroupInfoRow()
		{
			// Returns null when no parent row exists; otherwise it wraps the parent without the
			// rowset check Obj would make.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StudResult_testgroupInfo - StudResults_SupplClaims");
			if (row == null)
			{
				return null;
			}
			return new StudResult_testgroupInfoRow(row);
		}
	}
}
