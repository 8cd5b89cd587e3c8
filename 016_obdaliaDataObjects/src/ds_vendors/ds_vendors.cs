/*
 * Provides typed wrappers for four rowsets of the ds_vendors data set: Vend_Countries,
 * Vend_CommTypes, Vendors and Vend_States. Each wrapper holds one C1DataRow and maps its
 * properties to fixed field ordinals. Each property has an Is...Null/Set...Null pair, and each
 * wrapper has static table and column names. Obj checks that a row belongs to the matching rowset
 * before wrapping it. VendorsRow and Vend_StatesRow are linked through the relation "Vendors -
 * Vend_States": a vendor lists its state rows and a state row finds its vendor, while VendorsRow
 * also lists rows through "Vendors - VendorShops".
 */
using C1.Data;

namespace obdalia.DataObjects.ds_vendors {
    public class Vend_CountriesRow {
        private C1DataRow _c1DataRow;
        internal Vend_CountriesRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
        /// <summary>
        /// Returns null for a null row or for a row whose full rowset name is not
        /// ds_vendors/Vend_Countries, so a row from another table is never wrapped under this type.
        /// </summary>
        public static Vend_CountriesRow Obj(C1DataRow c1DataRow) {
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_vendors", "Vend_Countries")) return null;
            return new Vend_CountriesRow(c1DataRow);
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableViewName { get { return @"Vend_Countries"; } }

        /// <summary>CountryKey</summary>
        public int CountryKey {
            // Ordinal 0 holds the key in this rowset; the getter casts to int, so a stored value
            // of another type throws rather than being converted.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsCountryKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetCountryKeyNull() { _c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameCountryKey { get { return @"CountryKey"; } }

        /// <summary>CountryDesc</summary>
        public string CountryDesc {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsCountryDescNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetCountryDescNull() { _c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameCountryDesc { get { return @"CountryDesc"; } }
    }

    public class Vend_CommTypesRow {
        private C1DataRow _c1DataRow;
        internal Vend_CommTypesRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
        /// <summary>
        /// Applies the same guard as the other wrappers, here against ds_vendors/Vend_CommTypes.
        /// </summary>
        public static Vend_CommTypesRow Obj(C1DataRow c1DataRow) {
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_vendors", "Vend_CommTypes")) return null;
            return new Vend_CommTypesRow(c1DataRow);
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableViewName { get { return @"Vend_CommTypes"; } }

        /// <summary>CommunicationTypeKey</summary>
        public int CommunicationTypeKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsCommunicationTypeKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetCommunicationTypeKeyNull() { _c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameCommunicationTypeKey { get { return @"CommunicationTypeKey"; } }

        /// <summary>CommunicationTypeDesc</summary>
        public string CommunicationTypeDesc {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsCommunicationTypeDescNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetCommunicationTypeDescNull() { _c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameCommunicationTypeDesc { get { return @"CommunicationTypeDesc"; } }
    }

    public class VendorsRow {
        private C1DataRow _c1DataRow;
        internal VendorsRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
        /// <summary>
        /// Applies the same guard, against ds_vendors/Vendors; the relation methods below need a
        /// row from this rowset to find children.
        /// </summary>
        public static VendorsRow Obj(C1DataRow c1DataRow) {
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_vendors", "Vendors")) return null;
            return new VendorsRow(c1DataRow);
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableViewName { get { return @"Vendors"; } }

        /// <summary>VendorKey</summary>
        public int VendorKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsVendorKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetVendorKeyNull() { _c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameVendorKey { get { return @"VendorKey"; } }

        /// <summary>VendorName</summary>
        public string VendorName {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsVendorNameNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetVendorNameNull() { _c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameVendorName { get { return @"VendorName"; } }

        /// <summary>ActiveFlag</summary>
        public bool ActiveFlag {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }
        public static string FieldNameActiveFlag { get { return @"ActiveFlag"; } }

        /// <summary>CountryKey</summary>
        public int CountryKey {
            // CountryKey sits at ordinal 3 here, at ordinal 0 in Vend_CountriesRow and at ordinal
            // 1 in Vend_StatesRow, so ordinals belong to each rowset and can't be copied between
            // wrappers.
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        public bool IsCountryKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
        public void SetCountryKeyNull() { _c1DataRow.SetFieldValueNull(3); }
        public static string FieldNameCountryKey { get { return @"CountryKey"; } }
        /// <summary>
        /// Gets child rows through the relation "Vendors - VendorShops" and wraps each one with the
        /// internal constructor, without the Obj rowset check, so it relies on the relation to
        /// return only VendorShops rows. The array has one entry per child, in the order returned:
        /// three child rows give a three-element array.
        /// </summary>
        public VendorShopsRow[] GetVendorShopsRows() {
            C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Vendors - VendorShops");
            int c = c1DataRows.Length;
            VendorShopsRow[] result = new VendorShopsRow[c];
            for (int i = 0; i < c; i++) result[i] = new VendorShopsRow(c1DataRows[i]);
            return result;
        }
        /// <summary>
        /// Must stay equal to the literal passed to GetChildRows above; renaming the relation means
        /// changing both strings.
        /// </summary>
        public static string RelationNameVendors___VendorShops { get { return @"Vendors - VendorShops"; } }
        /// <summary>
        /// Works like GetVendorShopsRows, over the relation that Vend_StatesRow.GetVendorsRow walks
        /// in the other direction.
        /// </summary>
        public Vend_StatesRow[] GetVend_StatesRows() {
            C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Vendors - Vend_States");
            int c = c1DataRows.Length;
            Vend_StatesRow[] result = new Vend_StatesRow[c];
            for (int i = 0; i < c; i++) result[i] = new Vend_StatesRow(c1DataRows[i]);
            return result;
        }
        public static string RelationNameVendors___Vend_States { get { return @"Vendors - Vend_States"; } }
    }

    public class Vend_StatesRow {
        private C1DataRow _c1DataRow;
        internal Vend_StatesRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
        public static Vend_StatesRow Obj(C1DataRow c1DataRow) {
            // Applies the same guard, against ds_vendors/Vend_States.
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_vendors", "Vend_States")) return null;
            return new Vend_StatesRow(c1DataRow);
        }
        /// <summary>
        /// Walks "Vendors - Vend_States" from child to parent; when GetParentRow yields null, for
        /// example for a state row with no matching vendor, the method returns null rather than a
        /// wrapper around null.
        /// </summary>
        public VendorsRow GetVendorsRow() {
            C1DataRow c1DataRow = _c1DataRow.GetParentRow("Vendors - Vend_States");
            return (c1DataRow == null ? null : new VendorsRow(c1DataRow));
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableViewName { get { return @"Vend_States"; } }

        /// <summary>StateKey</summary>
        public int StateKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        public bool IsStateKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetStateKeyNull() { _c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameStateKey { get { return @"StateKey"; } }

        /// <summary>CountryKey</summary>
        public int CountryKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsCountryKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetCountryKeyNull() { _c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameCountryKey { get { return @"CountryKey"; } }

        /// <summary>State Name</summary>
        public string State_Name {
            // The property is State_Name, but the column name given by FieldNameState_Name is
            // "State Name" with a space, so use that constant, not the property name, when
            // addressing the column by name.
            get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        public bool IsState_NameNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetState_NameNull() { _c1DataRow.SetFieldValueNull(2); }
        public static string FieldNameState_Name { get { return @"State Name"; } }

        /// <summary>VendorKey</summary>
        public int VendorKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        public bool IsVendorKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
        public void SetVendorKeyNull() { _c1DataRow.SetFieldValueNull(3); }
        public static string FieldNameVendorKey { get { return @"VendorKey"; } }
    }

}
