/*
 * Wraps a row of the lu_facttypes rowset as typed members over a C1 data row. Obj returns a
 * wrapper only when the rowset name is lu_facttypes, so a row from FactType_Info, which has the
 * same two column names, yields null here. The two properties read and write fields 0 and 1 by
 * position, and there are no relation lookups.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class lu_facttypesRow
    {
        /// <summary>
        /// Stores the row without a rowset check; outside the assembly, Obj is the way in.
        /// </summary>
        internal lu_facttypesRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static lu_facttypesRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'lu_facttypes'
            return dataRow != null && dataRow.CheckFullRowsetName("", "lu_facttypes")
                       ? new lu_facttypesRow(dataRow)
                       : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Exposes the row that both typed properties read and write.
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
            get { return "lu_facttypes"; }
        }

        //     =============================================================================
        // Column: dbo.lu_facttypes.FactTypeKey 
        //     =============================================================================
        public int FactTypeKey
        {
            // Field 0 is unboxed to int, failing on null or a non-int value; test
            // IsFactTypeKeyNull first when the field can be null.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            // Boxes the int into field 0 with no uniqueness check.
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
            // Same text as FactType_InfoRow.FieldNameFactTypeKey; the two classes still wrap
            // different rowsets.
            get { return "FactTypeKey"; }
        }

        //     =============================================================================
        // Column: dbo.lu_facttypes.FactTypeDesc 
        //     =============================================================================
        public string FactTypeDesc
        {
            // Index 1 is read as the description string.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsFactTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetFactTypeDescNull()
        {
            // Nulls field 1 only; the key keeps its value.
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameFactTypeDesc
        {
            get { return "FactTypeDesc"; }
        }
    }
}
