/*
 * Wraps one StudResults_SupplClaims row holding six columns read by ordinal: three integer keys
 * and three strings. Each column has a typed getter and setter, a null test, a null setter and a
 * column-name constant. GetStudResult_testgroupInfoRow climbs to the owning test-group-info row,
 * and that class uses the same relation string to list these rows as children.
 */
namespace ixnolix.DataObjects
{
    public class StudResults_SupplClaimsRow
    {
		private C1.Data.C1DataRow _c1DataRow;

        internal StudResults_SupplClaimsRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        /// <summary>
        /// Validates the rowset name before wrapping; a null row or a row from any other rowset
        /// gives null.
        /// </summary>
        public static StudResults_SupplClaimsRow Obj(C1.Data.C1DataRow dataRow)
        {
            return dataRow == null || !dataRow.CheckFullRowsetName("", "StudResults_SupplClaims") ? null : new StudResults_SupplClaimsRow(dataRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        public static string TableName
        {
            get { return "StudResults_SupplClaims"; }
        }
		
        public int SupplementClaimKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(0); }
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
		
        public static string FieldNameSupplementClaimKey
        {
            get { return "SupplementClaimKey"; }
        }
		
        /// <summary>
        /// StudyKey and StudyTestGroupKey are stored here as plain columns; the setters write them
        /// without checking them against the parent test-group-info row.
        /// </summary>
        public int StudyKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(1); }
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
		
        public static string FieldNameStudyKey
        {
            get { return "StudyKey"; }
        }
		
        public int StudyTestGroupKey
        {
            get { return (System.Int32)_c1DataRow.GetFieldValueNotNull(2); }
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
		
        public static string FieldNameStudyTestGroupKey
        {
            get { return "StudyTestGroupKey"; }
        }
		
        public string SupplementName
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(3); }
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
		
        public static string FieldNameSupplementName
        {
            get { return "SupplementName"; }
        }
		
        public string Supplement_Claim
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(4); }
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
        /// The name string has a space where the property has an underscore; the accessors here go
        /// by ordinal 4 and do not read it.
        /// </summary>
        public static string FieldNameSupplement_Claim
        {
            get { return "Supplement Claim"; }
        }
		
        /// <summary>
        /// ClaimDesc at column 5 is the last ordinal used; a change in the rowset's column order
        /// would make this and every other accessor read the wrong field.
        /// </summary>
        public string ClaimDesc
        {
            get { return (System.String)_c1DataRow.GetFieldValueNotNull(5); }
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
		
        public static string FieldNameClaimDesc
        {
            get { return "ClaimDesc"; }
        }
		
        /// <summary>
        /// Returns null when no parent row is linked through the relation, so callers should check
        /// before reading the parent's fields.
        /// </summary>
        public StudResult_testgroupInfoRow GetStudResult_testgroupInfoRow()
        {
            var r = _c1DataRow.GetParentRow("StudResult_testgroupInfo - StudResults_SupplClaims");
            return r == null ? null : new StudResult_testgroupInfoRow(r);
        }
    }
}
