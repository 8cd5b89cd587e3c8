/*
 * Gives typed access to one row of the ClaimType_Info rowset held in a C1 data row. Obj admits
 * only rows whose rowset name matches. Each property then reads or writes a field by its column
 * position in that row. GetClaimsRows follows the "ClaimType_Info - Claims" relation and wraps
 * each child row as a ClaimsRow. The wrapper keeps no copy of any value, so every read and write
 * goes straight to the held row.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class ClaimType_InfoRow
    {
        /// <summary>
        /// Stores the row with no rowset check. Only code in this assembly can call it, so outside
        /// callers go through Obj.
        /// </summary>
        internal ClaimType_InfoRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static ClaimType_InfoRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'ClaimType_Info'
            return dataRow != null && dataRow.CheckFullRowsetName("", "ClaimType_Info")
                       ? new ClaimType_InfoRow(dataRow)
                       : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Hands back the same row object this wrapper reads and writes, so changes made through it
        /// show in the properties.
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
            get { return "ClaimType_Info"; }
        }

        //     =============================================================================
        // Column: dbo.ClaimType_Info.ClaimTypeKey 
        //     =============================================================================
        public int ClaimTypeKey
        {
            // Reads by position, so index 0 must stay the ClaimTypeKey column. The cast succeeds
            // only when the stored value is a boxed int, so test IsClaimTypeKeyNull first where
            // the field may be null.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsClaimTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetClaimTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameClaimTypeKey
        {
            get { return "ClaimTypeKey"; }
        }

        //     =============================================================================
        // Column: dbo.ClaimType_Info.ClaimTypeDesc 
        //     =============================================================================
        public string ClaimTypeDesc
        {
            // Index 1 holds the description; the string cast needs a string value in that field.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsClaimTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetClaimTypeDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameClaimTypeDesc
        {
            get { return "ClaimTypeDesc"; }
        }

        //     =============================================================================
        // Foreign Key dbo.ClaimType_Info.ClaimType_Info_Claims 
        //     =============================================================================
        public ClaimsRow[] GetClaimsRows()
        {
            C1.Data.C1DataRow[] dataRowCollection = _c1DataRow.GetChildRows(@"ClaimType_Info - Claims");
            int rowCount = dataRowCollection.Length;
            // Length is never negative, so the unsigned round trip keeps the count. Three child
            // rows give a three-slot array, and no children give an empty array rather than null.
            ClaimsRow[] retRowCollection = new ClaimsRow[checked ((int)((uint)rowCount))];
            for (int i = 0; i < rowCount; ++i)
                retRowCollection[i] = new ClaimsRow(dataRowCollection[i]);
            return retRowCollection;
        }

        /// <summary>
        /// The literal here and the one passed to GetChildRows must stay identical, and ClaimsRow
        /// uses the same text for the reverse lookup.
        /// </summary>
        public static string RelationNameClaimType_Info___Claims
        {
            get { return @"ClaimType_Info - Claims"; }
        }
    }
}
