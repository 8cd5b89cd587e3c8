/*
 * Presents one row of the Containers rowset as typed members over a C1 data row. Obj returns a
 * wrapper only for rows whose rowset name is Containers. The four properties map to fields 0 to 3
 * by position, and each has a null test and a null setter on the same index. The class defines no
 * relations, so it offers no parent or child lookup, and it holds no state beyond the row
 * reference.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class ContainersRow
    {
        /// <summary>
        /// Stores the row without checking its rowset; code outside the assembly obtains instances
        /// through Obj.
        /// </summary>
        internal ContainersRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static ContainersRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'Containers'
            return dataRow != null && dataRow.CheckFullRowsetName("", "Containers")
                       ? new ContainersRow(dataRow)
                       : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Gives access to the underlying row; writes through it and through the typed setters land
        /// in the same object.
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
            get { return "Containers"; }
        }

        //     =============================================================================
        // Column: dbo.Containers.ContainerKey 
        //     =============================================================================
        public int ContainerKey
        {
            // Field 0 is read by position and unboxed to int. A value of any other type, null
            // included, makes the cast fail, so use IsContainerKeyNull first where needed.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsContainerKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetContainerKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameContainerKey
        {
            get { return "ContainerKey"; }
        }

        //     =============================================================================
        // Column: dbo.Containers.ContainerDesc 
        //     =============================================================================
        public string ContainerDesc
        {
            // Index 1 is the description column; the value must be a string for the cast to hold.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsContainerDescNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetContainerDescNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameContainerDesc
        {
            get { return "ContainerDesc"; }
        }

        //     =============================================================================
        // Column: dbo.Containers.ActiveFlag 
        //     =============================================================================
        public bool ActiveFlag
        {
            // Index 2 carries the active flag and must hold a boxed bool; IsActiveFlagNull guards
            // a null field.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        /// <summary>
        /// Stores null in field 2 via the row, which IsActiveFlagNull then checks at the same
        /// index.
        /// </summary>
        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameActiveFlag
        {
            get { return "ActiveFlag"; }
        }

        //     =============================================================================
        // Column: dbo.Containers.DefaultFlag 
        //     =============================================================================
        public bool DefaultFlag
        {
            // DefaultFlag is read at index 3. The index is fixed in code, so it must match the
            // column's position in the rowset.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsDefaultFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        public void SetDefaultFlagNull()
        {
            // Nulls field 3 only; the other fields keep their values.
            _c1DataRow.SetFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameDefaultFlag
        {
            // Returns the column name as text, matching the column this class reads at index 3.
            get { return "DefaultFlag"; }
        }
    }
}
