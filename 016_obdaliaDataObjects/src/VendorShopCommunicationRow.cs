/*
 * Wraps one VendorShopCommunication row with typed access to five fields at ordinals 0 to 4: three
 * int keys, a string and an active flag. GetVendorShopsRow climbs to the owning VendorShops row
 * through a named relation. Each field has a getter, a setter, a null test and a null setter. All
 * of them act on the wrapped C1DataRow at once.
 */
using C1.Data;

namespace obdalia.DataObjects
{
    public class VendorShopCommunicationRow
    {
        private C1DataRow _c1DataRow;

        internal VendorShopCommunicationRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static VendorShopCommunicationRow Obj(C1DataRow row)
        {
            // Returns null for null input or for a row that fails the rowset-name check.
            return row != null && row.CheckFullRowsetName("", "VendorShopCommunication") ? new VendorShopCommunicationRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableName { get { return "VendorShopCommunication"; } }

        
        public int VendorShopCommunicationKey
        {
            // Unboxing to int throws unless field 0 holds a boxed int; check
            // IsVendorShopCommunicationKeyNull first if the field may be empty.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 0); }
            set { _c1DataRow.SetFieldValue( 0, value); }
        }

        public bool IsVendorShopCommunicationKeyNull()
        { return _c1DataRow.IsFieldValueNull( 0); }

        public void SetVendorShopCommunicationKeyNull()
        { _c1DataRow.SetFieldValueNull( 0); }

        public static string FieldNameVendorShopCommunicationKey { get { return "VendorShopCommunicationKey"; } }

        public int CommunicationTypeKey
        {
            // CommunicationTypeKey is kept as a plain int; no accessor here resolves it to another
            // row.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 1); }
            set { _c1DataRow.SetFieldValue( 1, value); }
        }

        public bool IsCommunicationTypeKeyNull()
        { return _c1DataRow.IsFieldValueNull( 1); }

        public void SetCommunicationTypeKeyNull()
        { _c1DataRow.SetFieldValueNull( 1); }

        public static string FieldNameCommunicationTypeKey { get { return "CommunicationTypeKey"; } }

        public int VendorShopKey
        {
            // VendorShopKey sits at ordinal 2, but the parent is found through the relation name,
            // not through this value.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 2); }
            set { _c1DataRow.SetFieldValue( 2, value); }
        }

        public bool IsVendorShopKeyNull()
        { return _c1DataRow.IsFieldValueNull( 2); }

        public void SetVendorShopKeyNull()
        { _c1DataRow.SetFieldValueNull( 2); }

        public static string FieldNameVendorShopKey { get { return "VendorShopKey"; } }

        public string Communication
        {
            // The string cast accepts a stored string and throws for any other non-null type.
            get { return (string)_c1DataRow.GetFieldValueNotNull( 3); }
            set { _c1DataRow.SetFieldValue( 3, value); }
        }

        public bool IsCommunicationNull()
        { return _c1DataRow.IsFieldValueNull( 3); }

        public void SetCommunicationNull()
        { _c1DataRow.SetFieldValueNull( 3); }

        public static string FieldNameCommunication { get { return "Communication"; } }

        public bool ActiveFlag
        {
            // The bool unboxing throws unless field 4 holds a boxed bool.
            get { return (bool)_c1DataRow.GetFieldValueNotNull( 4); }
            set { _c1DataRow.SetFieldValue( 4, value); }
        }

        public bool IsActiveFlagNull()
        { return _c1DataRow.IsFieldValueNull( 4); }

        public void SetActiveFlagNull()
        { _c1DataRow.SetFieldValueNull( 4); }

        public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
        
        public VendorShopsRow GetVendorShopsRow ()
        {
            // A missing parent gives null rather than a wrapper.
            C1DataRow row = _c1DataRow.GetParentRow("VendorShops - VendorShopCommunication");

            return row == null ? null : new VendorShopsRow(row);
        }
    }
}
