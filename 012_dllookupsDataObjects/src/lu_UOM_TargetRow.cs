/*
 * Gives typed access to one row of the lu_UOM_Target rowset held in a C1 data row. Obj admits only
 * rows with that rowset name. Five properties read and write fields 0 to 4 by position, each with
 * an Is...Null test and a Set...Null call on the same index. GetUOMtype_InfoRow follows the
 * "UOMtype_Info - lu_UOM_Target" relation up to the parent row and wraps it as a UOMtype_InfoRow.
 * No value is cached in the wrapper.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class lu_UOM_TargetRow
    {
        /// <summary>
        /// Keeps the row without checking its rowset; outside code must go through Obj.
        /// </summary>
        internal lu_UOM_TargetRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static lu_UOM_TargetRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'lu_UOM_Target'
            return dataRow != null && dataRow.CheckFullRowsetName("", "lu_UOM_Target")
                       ? new lu_UOM_TargetRow(dataRow)
                       : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Returns the same row every member reads, so changes through it appear in the properties.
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
            get { return "lu_UOM_Target"; }
        }

        //     =============================================================================
        // Column: dbo.lu_UOM_Target.UOMTypeKey 
        //     =============================================================================
        public int UOMTypeKey
        {
            // Index 0 holds UOMTypeKey, ahead of UOMKey at index 1. The int cast fails on a null
            // or non-int field, so test IsUOMTypeKeyNull first where needed.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            // Boxes the int into field 0 without any check.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsUOMTypeKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetUOMTypeKeyNull()
        {
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameUOMTypeKey
        {
            get { return "UOMTypeKey"; }
        }

        //     =============================================================================
        // Column: dbo.lu_UOM_Target.UOMKey 
        //     =============================================================================
        public int UOMKey
        {
            // UOMKey is the second column; reading it by index 1 depends on that order in the
            // rowset.
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsUOMKeyNull()
        {
            // Tests only index 1, the UOMKey field, for null.
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetUOMKeyNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameUOMKey
        {
            get { return "UOMKey"; }
        }

        //     =============================================================================
        // Column: dbo.lu_UOM_Target.UOMDesc 
        //     =============================================================================
        public string UOMDesc
        {
            // Index 2 is UOMDesc and index 3 is UOMTypeDesc; the two strings are separate fields
            // with separate null tests.
            get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
            // Writes the string to field 2 as given.
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsUOMDescNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        public void SetUOMDescNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameUOMDesc
        {
            get { return "UOMDesc"; }
        }

        //     =============================================================================
        // Column: dbo.lu_UOM_Target.UOMTypeDesc 
        //     =============================================================================
        public string UOMTypeDesc
        {
            // Reads index 3 as a string; this class does not derive it from UOMTypeKey.
            get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsUOMTypeDescNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        public void SetUOMTypeDescNull()
        {
            // Sets field 3 to null without touching UOMTypeKey at index 0.
            _c1DataRow.SetFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameUOMTypeDesc
        {
            get { return "UOMTypeDesc"; }
        }

        //     =============================================================================
        // Column: dbo.lu_UOM_Target.UOM 
        //     =============================================================================
        public string UOM
        {
            // UOM is the last column, index 4, read as a string; a null field needs IsUOMNull
            // rather than the cast.
            get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsUOMNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        } //---------------------------------------------------------------------------------

        public void SetUOMNull()
        {
            // Nulls field 4 only; the keys and descriptions keep their values.
            _c1DataRow.SetFieldValueNull(4);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameUOM
        {
            // Column name text for the field read at index 4.
            get { return "UOM"; }
        }

        //     =============================================================================
        // Foreign Key dbo.lu_UOM_Target.UOMtype_Info_lu_UOM_Target 
        //     =============================================================================
        public UOMtype_InfoRow GetUOMtype_InfoRow()
        {
            // Fetches the parent row through the relation named by this literal. Unlike the other
            // classes with relations, this one has no RelationName property holding the text.
            C1.Data.C1DataRow dataRow = _c1DataRow.GetParentRow(@"UOMtype_Info - lu_UOM_Target");
            // With no parent the method returns null, so check the result before using it.
            return dataRow == null ? null : new UOMtype_InfoRow(dataRow);
        }
    }
}
