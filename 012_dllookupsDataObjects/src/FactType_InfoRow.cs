/*
 * Gives typed access to one row of the FactType_Info rowset inside a C1 data row. Obj returns a
 * wrapper only when the rowset name is FactType_Info. Two properties read and write fields 0 and 1
 * by position. GetFactsRows follows the "FactType_Info - Facts" relation to wrap each child row as
 * a FactsRow, and FactsRow.GetFactType_InfoRow walks the same relation the other way.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class FactType_InfoRow
    {
        /// <summary>
        /// Stores the row without checking the rowset name; FactsRow.GetFactType_InfoRow calls it
        /// directly with a parent row.
        /// </summary>
        internal FactType_InfoRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static FactType_InfoRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'FactType_Info'
            return dataRow != null && dataRow.CheckFullRowsetName("", "FactType_Info") ? new FactType_InfoRow(dataRow) : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Exposes the held row, the same object the typed members work on.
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
            get { return "FactType_Info"; }
        }

        //     =============================================================================
        // Column: dbo.FactType_Info.FactTypeKey 
        //     =============================================================================
        public int FactTypeKey
        {
            // Field 0 is unboxed to int. The cast fails on null, so test IsFactTypeKeyNull first
            // if the field may be null.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsFactTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetFactTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameFactTypeKey
        {
            get { return "FactTypeKey"; }
        }

        //     =============================================================================
        // Column: dbo.FactType_Info.FactTypeDesc 
        //     =============================================================================
        public string FactTypeDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsFactTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetFactTypeDescNull()
        {
            // Stores null in field 1; the key field is unaffected.
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameFactTypeDesc
        {
            get { return "FactTypeDesc"; }
        }

        //     =============================================================================
        // Foreign Key dbo.FactType_Info.FactType_Info_Facts 
        //     =============================================================================
        public FactsRow[] GetFactsRows()
        {
            // The relation name must match RelationNameFactType_Info___Facts and the literal in
            // FactsRow.GetFactType_InfoRow.
            C1.Data.C1DataRow[] dataRowCollection = _c1DataRow.GetChildRows(@"FactType_Info - Facts");
            int rowCount = dataRowCollection.Length;
            // Length is never negative, so the count passes the unsigned round trip as is. Two
            // Facts rows yield a two-slot array, and none yields an empty array.
            FactsRow[] retRowCollection = new FactsRow[checked ((int)((uint)rowCount))];
            // Fills the array in the order GetChildRows returned, one FactsRow per child.
            for (int i = 0; i < rowCount; ++i)
                retRowCollection[i] = new FactsRow(dataRowCollection[i]);
            return retRowCollection;
        }

        public static string RelationNameFactType_Info___Facts
        {
            // Keep this literal identical to the one used in GetFactsRows and in FactsRow.
            get { return @"FactType_Info - Facts"; }
        }
    }
}
