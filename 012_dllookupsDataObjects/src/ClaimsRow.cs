/*
 * Wraps one row of the Claims rowset in typed members over a C1 data row. Obj accepts the row only
 * when its rowset name is Claims. The four column properties then read and write fields 0 to 3 by
 * position, each with an Is...Null test and a Set...Null call on the same index.
 * GetClaimType_InfoRow walks the "ClaimType_Info - Claims" relation up to the parent row, the
 * reverse of ClaimType_InfoRow.GetClaimsRows. No values are cached; the held row is the only
 * state.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class ClaimsRow
    {
        /// <summary>
        /// Keeps the given row as is. ClaimType_InfoRow.GetClaimsRows also calls it, wrapping child
        /// rows directly without the name check Obj performs.
        /// </summary>
        internal ClaimsRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static ClaimsRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'Claims'
            return dataRow != null && dataRow.CheckFullRowsetName("", "Claims")
                       ? new ClaimsRow(dataRow)
                       : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Exposes the wrapped row, for code that needs the C1 row itself rather than the typed
        /// members.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        //     =============================================================================
        // Class methods
        //     =============================================================================

        //     %%------------------------------------------------------------------------------

        public static string TableName
        {
            get { return "Claims"; }
        }

        //     =============================================================================
        // Column: dbo.Claims.ClaimKey 
        //     =============================================================================
        public int ClaimKey
        {
            // Position 0 is ClaimKey. Unboxing to int fails when the field holds anything but a
            // boxed int, so check IsClaimKeyNull first when null is possible.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            // The int is boxed and stored in field 0 of the held row; no conversion or range check
            // happens here.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsClaimKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetClaimKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameClaimKey
        {
            get { return "ClaimKey"; }
        }

        //     =============================================================================
        // Column: dbo.Claims.ClaimDesc 
        //     =============================================================================
        public string ClaimDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsClaimDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        /// <summary>
        /// Sets field 1 to null through the row; IsClaimDescNull tests that same index.
        /// </summary>
        public void SetClaimDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameClaimDesc
        {
            get { return "ClaimDesc"; }
        }

        //     =============================================================================
        // Column: dbo.Claims.ClaimActiveFlag 
        //     =============================================================================
        public bool ClaimActiveFlag
        {
            // Index 2 holds the active flag. The bool cast requires a boxed bool, so detect a null
            // field with IsClaimActiveFlagNull beforehand.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsClaimActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        public void SetClaimActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameClaimActiveFlag
        {
            get { return "ClaimActiveFlag"; }
        }

        //     =============================================================================
        // Column: dbo.Claims.ClaimTypeKey 
        //     =============================================================================
        public int ClaimTypeKey
        {
            // ClaimTypeKey sits at index 3 here, while ClaimType_InfoRow keeps its own
            // ClaimTypeKey at index 0; the positions belong to each rowset and are not shared.
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsClaimTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        public void SetClaimTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameClaimTypeKey
        {
            get { return "ClaimTypeKey"; }
        }

        //     =============================================================================
        // Foreign Key dbo.Claims.ClaimType_Info_Claims 
        //     =============================================================================
        public ClaimType_InfoRow GetClaimType_InfoRow()
        {
            // Finds the parent through the named relation; the string must match
            // ClaimType_InfoRow's relation literal exactly.
            C1.Data.C1DataRow dataRow = _c1DataRow.GetParentRow(@"ClaimType_Info - Claims");
            // With no parent row the result is null, so callers must test for null before reading
            // ClaimTypeDesc or other members.
            return dataRow == null ? null : new ClaimType_InfoRow(dataRow);
        }
    }
}
