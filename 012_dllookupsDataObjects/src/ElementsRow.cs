/*
 * Wraps a row of the Elements rowset as typed members over a C1 data row. Obj returns a wrapper
 * only when the rowset name is Elements, else null. The three properties then read and write
 * fields 0, 1 and 2 by position, each with its own null test and null setter. No relation lookups
 * are defined, and the wrapper holds nothing but the row reference.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class ElementsRow
    {
        /// <summary>
        /// Keeps the row as passed, with no rowset check; code outside the assembly must use Obj.
        /// </summary>
        internal ElementsRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static ElementsRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'Elements'
            return dataRow != null && dataRow.CheckFullRowsetName("", "Elements")
                       ? new ElementsRow(dataRow)
                       : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// The row returned is the one every member of this wrapper reads and writes.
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
            get { return "Elements"; }
        }

        //     =============================================================================
        // Column: dbo.Elements.ElementKey 
        //     =============================================================================
        public int ElementKey
        {
            // Index 0 is unboxed to int. A null or non-int field makes the cast fail, so test
            // IsElementKeyNull first where the field can be null.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            // Boxes the value and writes field 0; nothing here checks for duplicate keys.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsElementKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetElementKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameElementKey
        {
            get { return "ElementKey"; }
        }

        //     =============================================================================
        // Column: dbo.Elements.ElementDesc 
        //     =============================================================================
        public string ElementDesc
        {
            // Index 1 is read as the description string.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            // Stores the given string in field 1 with no length check.
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsElementDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetElementDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameElementDesc
        {
            get { return "ElementDesc"; }
        }

        //     =============================================================================
        // Column: dbo.Elements.ActiveFlag 
        //     =============================================================================
        public bool ActiveFlag
        {
            // Index 2 must hold a boxed bool; IsActiveFlagNull covers the null case.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        public void SetActiveFlagNull()
        {
            // Nulls only field 2, leaving the key and description as they are.
            _c1DataRow.SetFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameActiveFlag
        {
            // Name text for the column this class reads at index 2; the name and the position are
            // not tied together by code.
            get { return "ActiveFlag"; }
        }
    }
}
