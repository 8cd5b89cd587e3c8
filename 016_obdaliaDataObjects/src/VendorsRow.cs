/*
 * Wraps one Vendors row with typed access to a key, a name, an active flag and a country key at
 * ordinals 0 to 3. It walks two relations down to child Vend_States and VendorShops rows. Each
 * child getter asks the wrapped row for its children by relation name, then wraps every returned
 * row at the same index. The static properties expose the table, column and relation strings for
 * code that works with the raw row.
 */
using System;
using System.Linq;

using C1.Data;

namespace obdalia.DataObjects
{
    public class VendorsRow
    {
        private C1DataRow _c1DataRow;

        internal VendorsRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static VendorsRow Obj(C1DataRow row)
        {
            // Returns null for null input or for a row that fails the rowset-name check.
            return row != null && row.CheckFullRowsetName("", "Vendors") ? new VendorsRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableName { get { return "Vendors"; } }

        
        public int VendorKey
        {
            // Unboxing to int throws unless field 0 holds a boxed int.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 0); }
            set { _c1DataRow.SetFieldValue( 0, value); }
        }

        public bool IsVendorKeyNull()
        { return _c1DataRow.IsFieldValueNull( 0); }

        public void SetVendorKeyNull()
        { _c1DataRow.SetFieldValueNull( 0); }

        public static string FieldNameVendorKey { get { return "VendorKey"; } }

        public string VendorName
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull( 1); }
            set { _c1DataRow.SetFieldValue( 1, value); }
        }

        public bool IsVendorNameNull()
        { return _c1DataRow.IsFieldValueNull( 1); }

        public void SetVendorNameNull()
        { _c1DataRow.SetFieldValueNull( 1); }

        public static string FieldNameVendorName { get { return "VendorName"; } }

        public bool ActiveFlag
        {
            get { return (bool)_c1DataRow.GetFieldValueNotNull( 2); }
            set { _c1DataRow.SetFieldValue( 2, value); }
        }

        public bool IsActiveFlagNull()
        { return _c1DataRow.IsFieldValueNull( 2); }

        public void SetActiveFlagNull()
        { _c1DataRow.SetFieldValueNull( 2); }

        public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

        public int CountryKey
        {
            // CountryKey is a plain int; no accessor here navigates to a Vend_Countries row.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 3); }
            set { _c1DataRow.SetFieldValue( 3, value); }
        }

        public bool IsCountryKeyNull()
        { return _c1DataRow.IsFieldValueNull( 3); }

        public void SetCountryKeyNull()
        { _c1DataRow.SetFieldValueNull( 3); }

        public static string FieldNameCountryKey { get { return "CountryKey"; } }
        
        public Vend_StatesRow[] GetVend_StatesRows ()
        {
            // The literal must stay identical to RelationNameVendors___Vend_States below.
            C1DataRow[] rows = _c1DataRow.GetChildRows("Vendors - Vend_States");

            // With four child rows the loop fills indices 0 to 3; a zero-length result yields an
            // empty array.
            int rowCount = rows.Count();
            Vend_StatesRow[] tableRows = new Vend_StatesRow[rowCount];
            for(int i = 0; i < rowCount; i++)
            {
                // The internal constructor skips the rowset-name check, relying on the relation to
                // return Vend_States rows.
                tableRows[i] = new Vend_StatesRow(rows[i]);
            }
            return tableRows;
        }

        public static string RelationNameVendors___Vend_States { get { return "Vendors - Vend_States"; } }
        
        public VendorShopsRow[] GetVendorShopsRows ()
        {
            // Same pattern as GetVend_StatesRows, with a literal that must match
            // RelationNameVendors___VendorShops.
            C1DataRow[] rows = _c1DataRow.GetChildRows("Vendors - VendorShops");

            int rowCount = rows.Count();
            VendorShopsRow[] tableRows = new VendorShopsRow[rowCount];
            for(int i = 0; i < rowCount; i++)
            {
                tableRows[i] = new VendorShopsRow(rows[i]);
            }
            return tableRows;
        }

        public static string RelationNameVendors___VendorShops { get { return "Vendors - VendorShops"; } }
    }
}
