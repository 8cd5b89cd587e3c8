/*
 * Wraps one VendorShops row with typed access to nine fields at ordinals 0 to 8: a key, a vendor
 * key, a name, an active flag, address lines, a postal code, a city and a state key. It climbs to
 * the parent Vendors row and walks three relations down to ShoppingEvents, ShoppingListVendors and
 * VendorShopCommunication children. Each child getter asks the wrapped row for its children by
 * relation name and wraps every returned row in order. The RelationName properties return the same
 * literals the getters use, so renaming a relation means changing both places.
 */
using System;
using System.Linq;

using C1.Data;

namespace obdalia.DataObjects
{
    public class VendorShopsRow
    {
        private C1DataRow _c1DataRow;

        internal VendorShopsRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static VendorShopsRow Obj(C1DataRow row)
        {
            // Null or a row the rowset-name check rejects gives null; only matching rows are
            // wrapped.
            return row != null && row.CheckFullRowsetName("", "VendorShops") ? new VendorShopsRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableName { get { return "VendorShops"; } }

        
        public int VendorShopKey
        {
            // Unboxing to int throws unless field 0 holds a boxed int.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 0); }
            set { _c1DataRow.SetFieldValue( 0, value); }
        }

        public bool IsVendorShopKeyNull()
        { return _c1DataRow.IsFieldValueNull( 0); }

        public void SetVendorShopKeyNull()
        { _c1DataRow.SetFieldValueNull( 0); }

        public static string FieldNameVendorShopKey { get { return "VendorShopKey"; } }

        public int VendorKey
        {
            // VendorKey is stored at ordinal 1, while GetVendorsRow finds the parent by relation
            // name, not by reading this value.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 1); }
            set { _c1DataRow.SetFieldValue( 1, value); }
        }

        public bool IsVendorKeyNull()
        { return _c1DataRow.IsFieldValueNull( 1); }

        public void SetVendorKeyNull()
        { _c1DataRow.SetFieldValueNull( 1); }

        public static string FieldNameVendorKey { get { return "VendorKey"; } }

        public string VendorShopName
        {
            // A stored string passes the cast, and any other non-null type throws.
            get { return (string)_c1DataRow.GetFieldValueNotNull( 2); }
            set { _c1DataRow.SetFieldValue( 2, value); }
        }

        public bool IsVendorShopNameNull()
        { return _c1DataRow.IsFieldValueNull( 2); }

        public void SetVendorShopNameNull()
        { _c1DataRow.SetFieldValueNull( 2); }

        public static string FieldNameVendorShopName { get { return "VendorShopName"; } }

        public bool ActiveFlag
        {
            get { return (bool)_c1DataRow.GetFieldValueNotNull( 3); }
            set { _c1DataRow.SetFieldValue( 3, value); }
        }

        public bool IsActiveFlagNull()
        { return _c1DataRow.IsFieldValueNull( 3); }

        public void SetActiveFlagNull()
        { _c1DataRow.SetFieldValueNull( 3); }

        public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

        public string Address1
        {
            // Address1 and Address2 are separate string fields at ordinals 4 and 5, each with its
            // own null test and null setter.
            get { return (string)_c1DataRow.GetFieldValueNotNull( 4); }
            set { _c1DataRow.SetFieldValue( 4, value); }
        }

        public bool IsAddress1Null()
        { return _c1DataRow.IsFieldValueNull( 4); }

        public void SetAddress1Null()
        { _c1DataRow.SetFieldValueNull( 4); }

        public static string FieldNameAddress1 { get { return "Address1"; } }

        public string Address2
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull( 5); }
            set { _c1DataRow.SetFieldValue( 5, value); }
        }

        public bool IsAddress2Null()
        { return _c1DataRow.IsFieldValueNull( 5); }

        public void SetAddress2Null()
        { _c1DataRow.SetFieldValueNull( 5); }

        public static string FieldNameAddress2 { get { return "Address2"; } }

        public string Postal
        {
            // Postal is held as a string, so leading zeros and letters are kept as stored.
            get { return (string)_c1DataRow.GetFieldValueNotNull( 6); }
            set { _c1DataRow.SetFieldValue( 6, value); }
        }

        public bool IsPostalNull()
        { return _c1DataRow.IsFieldValueNull( 6); }

        public void SetPostalNull()
        { _c1DataRow.SetFieldValueNull( 6); }

        public static string FieldNamePostal { get { return "Postal"; } }

        public string City
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull( 7); }
            set { _c1DataRow.SetFieldValue( 7, value); }
        }

        public bool IsCityNull()
        { return _c1DataRow.IsFieldValueNull( 7); }

        public void SetCityNull()
        { _c1DataRow.SetFieldValueNull( 7); }

        public static string FieldNameCity { get { return "City"; } }

        public int StateKey
        {
            // StateKey at ordinal 8 is a plain int; this class gives no navigation to Vend_States,
            // so resolving it is up to the caller.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 8); }
            set { _c1DataRow.SetFieldValue( 8, value); }
        }

        public bool IsStateKeyNull()
        { return _c1DataRow.IsFieldValueNull( 8); }

        public void SetStateKeyNull()
        { _c1DataRow.SetFieldValueNull( 8); }

        public static string FieldNameStateKey { get { return "StateKey"; } }
        
        public VendorsRow GetVendorsRow ()
        {
            // A missing parent gives null; a found one is wrapped with the internal constructor.
            C1DataRow row = _c1DataRow.GetParentRow("Vendors - VendorShops");

            return row == null ? null : new VendorsRow(row);
        }
        
        public ShoppingEventsRow[] GetShoppingEventsRows ()
        {
            // This literal must match RelationNameVendorShops___ShoppingEvents below.
            C1DataRow[] rows = _c1DataRow.GetChildRows("VendorShops - ShoppingEvents");

            // With two child rows the loop fills indices 0 and 1; a zero-length result gives an
            // empty array.
            int rowCount = rows.Count();
            ShoppingEventsRow[] tableRows = new ShoppingEventsRow[rowCount];
            for(int i = 0; i < rowCount; i++)
            {
                // Uses the internal constructor, which skips the rowset-name check done by Obj,
                // relying on the relation to return ShoppingEvents rows.
                tableRows[i] = new ShoppingEventsRow(rows[i]);
            }
            return tableRows;
        }

        /// <summary>
        /// Same string as the one passed to GetChildRows above.
        /// </summary>
        public static string RelationNameVendorShops___ShoppingEvents { get { return "VendorShops - ShoppingEvents"; } }
        
        public ShoppingListVendorsRow[] GetShoppingListVendorsRows ()
        {
            // Same pattern as GetShoppingEventsRows; the literal must match
            // RelationNameVendorShops___ShoppingListVendors.
            C1DataRow[] rows = _c1DataRow.GetChildRows("VendorShops - ShoppingListVendors");

            int rowCount = rows.Count();
            ShoppingListVendorsRow[] tableRows = new ShoppingListVendorsRow[rowCount];
            for(int i = 0; i < rowCount; i++)
            {
                tableRows[i] = new ShoppingListVendorsRow(rows[i]);
            }
            return tableRows;
        }

        public static string RelationNameVendorShops___ShoppingListVendors { get { return "VendorShops - ShoppingListVendors"; } }
        
        public VendorShopCommunicationRow[] GetVendorShopCommunicationRows ()
        {
            // Same pattern; each returned row is wrapped as a VendorShopCommunicationRow at the
            // same index.
            C1DataRow[] rows = _c1DataRow.GetChildRows("VendorShops - VendorShopCommunication");

            int rowCount = rows.Count();
            VendorShopCommunicationRow[] tableRows = new VendorShopCommunicationRow[rowCount];
            for(int i = 0; i < rowCount; i++)
            {
                tableRows[i] = new VendorShopCommunicationRow(rows[i]);
            }
            return tableRows;
        }

        /// <summary>
        /// Must match the literal in GetVendorShopCommunicationRows.
        /// </summary>
        public static string RelationNameVendorShops___VendorShopCommunication { get { return "VendorShops - VendorShopCommunication"; } }
    }
}
