/*
 * Wraps one Vend_States row with typed access to a state key, a vendor key, a country key and a
 * name at ordinals 0 to 3. Its only navigation climbs to the parent Vendors row through a named
 * relation. All reads and writes go straight to the wrapped C1DataRow.
 */
using C1.Data;

namespace obdalia.DataObjects
{
    public class Vend_StatesRow
    {
        private C1DataRow _c1DataRow;

        internal Vend_StatesRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static Vend_StatesRow Obj(C1DataRow row)
        {
            // Returns null for null input or for a row the rowset-name check rejects.
            return row != null && row.CheckFullRowsetName("", "Vend_States") ? new Vend_StatesRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableName { get { return "Vend_States"; } }

        
        public int StateKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull( 0); }
            set { _c1DataRow.SetFieldValue( 0, value); }
        }

        public bool IsStateKeyNull()
        { return _c1DataRow.IsFieldValueNull( 0); }

        public void SetStateKeyNull()
        { _c1DataRow.SetFieldValueNull( 0); }

        public static string FieldNameStateKey { get { return "StateKey"; } }

        public int VendorKey
        {
            // VendorKey is kept as a plain int column; the parent lookup below goes through the
            // relation, not this value.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 1); }
            set { _c1DataRow.SetFieldValue( 1, value); }
        }

        public bool IsVendorKeyNull()
        { return _c1DataRow.IsFieldValueNull( 1); }

        public void SetVendorKeyNull()
        { _c1DataRow.SetFieldValueNull( 1); }

        public static string FieldNameVendorKey { get { return "VendorKey"; } }

        public int CountryKey
        {
            // CountryKey is a plain int and no accessor here navigates to a Vend_Countries row, so
            // resolving it is left to the caller.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 2); }
            set { _c1DataRow.SetFieldValue( 2, value); }
        }

        public bool IsCountryKeyNull()
        { return _c1DataRow.IsFieldValueNull( 2); }

        public void SetCountryKeyNull()
        { _c1DataRow.SetFieldValueNull( 2); }

        public static string FieldNameCountryKey { get { return "CountryKey"; } }

        public string State_Name
        {
            // Ordinal 3 holds the name; the column itself is called "State Name", with a space.
            get { return (string)_c1DataRow.GetFieldValueNotNull( 3); }
            set { _c1DataRow.SetFieldValue( 3, value); }
        }

        public bool IsState_NameNull()
        { return _c1DataRow.IsFieldValueNull( 3); }

        public void SetState_NameNull()
        { _c1DataRow.SetFieldValueNull( 3); }

        /// <summary>
        /// Build field lookups from this string; the space in it differs from the underscore in the
        /// property name.
        /// </summary>
        public static string FieldNameState_Name { get { return "State Name"; } }
        
        public VendorsRow GetVendorsRow ()
        {
            // A missing parent gives null; otherwise the parent row is wrapped with the internal
            // constructor.
            C1DataRow row = _c1DataRow.GetParentRow("Vendors - Vend_States");

            return row == null ? null : new VendorsRow(row);
        }
    }
}
