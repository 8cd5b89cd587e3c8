namespace obdalia.DataObjects.ds_shopcomp {
    
    
    /// <summary>
    ///Represents strong named ShopComp_ItemListRow'sdataRow.
    /// </summary>
    public class ShopComp_ItemListRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// The constructor is internal and does no check of its own, so only the Obj test or the
        /// relation getters in this namespace decide which rows get wrapped.
        /// </summary>
        internal ShopComp_ItemListRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns the ShopComp_ItemListRow object if passed-in argument is an C1.Data.C1DataRow object representing row in the "ShopComp_ItemList" table and the associated TableView is named "ShopComp_ItemList"; otherwise, it returns null.
        /// </summary>
        public static ShopComp_ItemListRow Obj(C1.Data.C1DataRow dataRow) {
            // Any row whose full rowset name is not "ds_shopcomp" and "ShopComp_ItemList" gives
            // null rather than a wrapper, so callers must test the result before use.
            return ((dataRow == null)
                        || (dataRow.CheckFullRowsetName("ds_shopcomp", "ShopComp_ItemList") == false))
                        ? null
                        : new ShopComp_ItemListRow(dataRow);
        }
        
        /// <summary>
        /// Represents the enclosed C1.Data.C1DataRow object
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Represents the TableView name this row belonged to
        /// </summary>
        public static string TableViewName {
            get {
                return "ShopComp_ItemList";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopComp_ItemList:ShoppingItemKey
        /// </summary>
        public int ShoppingItemKey {
            get {
                // The getter casts the result of GetFieldValueNotNull straight to int, so a caller
                // should check IsShoppingItemKeyNull first when the column may hold null.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                // The setter writes by column position 0, not by name, so this index must stay in
                // step with FieldNameShoppingItemKey if the columns are ever reordered.
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopComp_ItemList:ShoppingItemKey's current value is null
        /// </summary>
        public bool IsShoppingItemKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopComp_ItemList:ShoppingItemKey
        /// </summary>
        public void SetShoppingItemKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopComp_ItemList:ShoppingItemKey"
        /// </summary>
        public static string FieldNameShoppingItemKey {
            get {
                return "ShoppingItemKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopComp_ItemList:Item
        /// </summary>
        public string Item {
            get {
                // A cast to string is used here; position 1 must remain the Item column for
                // FieldNameItem to name the value that is read.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopComp_ItemList:Item's current value is null
        /// </summary>
        public bool IsItemNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopComp_ItemList:Item
        /// </summary>
        public void SetItemNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopComp_ItemList:Item"
        /// </summary>
        public static string FieldNameItem {
            get {
                return "Item";
            }
        }
        
        /// <summary>
        /// Gets the child rows of an C1.Data.C1DataRow. The relation name is "ShopComp_ItemList - ShopList_ItemCompare"
        /// </summary>
        public ShopList_ItemCompareRow[] GetShopList_ItemCompareRows() {
            // This literal must match RelationNameShopComp_ItemList___ShopList_ItemCompare
            // exactly, because the lookup is by relation name.
            C1.Data.C1DataRow[] relatedRows = this._c1DataRow.GetChildRows("ShopComp_ItemList - ShopList_ItemCompare");
            int rowsCount = relatedRows.Length;
            // The result array is sized from the child count, so a row with no children gives an
            // empty array and never null.
            ShopList_ItemCompareRow[] shopList_ItemCompareRows = new ShopList_ItemCompareRow[rowsCount];
            // The loop keeps the child order returned by GetChildRows, and each child is wrapped
            // without the Obj table check.
            for (int i=0; (i < rowsCount); i = (i + 1)) {
                shopList_ItemCompareRows[i] = new ShopList_ItemCompareRow(relatedRows[i]);
            }
            return shopList_ItemCompareRows;
        }
        /// <summary>
        /// Represents strong named DataRelation "ShopComp_ItemList - ShopList_ItemCompare".
        /// </summary>
        public static string RelationNameShopComp_ItemList___ShopList_ItemCompare {
            // The relation name contains spaces and a hyphen, which is why the property name
            // spells the separator as three underscores.
            get {
                return "ShopComp_ItemList - ShopList_ItemCompare";
            }
        }
    }
    
    /// <summary>
    ///Represents strong named ShopList_ItemCompareRow'sdataRow.
    /// </summary>
    public class ShopList_ItemCompareRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal ShopList_ItemCompareRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns the ShopList_ItemCompareRow object if passed-in argument is an C1.Data.C1DataRow object representing row in the "ShopList_ItemCompare" table and the associated TableView is named "ShopList_ItemCompare"; otherwise, it returns null.
        /// </summary>
        public static ShopList_ItemCompareRow Obj(C1.Data.C1DataRow dataRow) {
            // Only a row from the "ShopList_ItemCompare" rowset of "ds_shopcomp" is wrapped; any
            // other row, or a null one, gives null.
            return ((dataRow == null)
                        || (dataRow.CheckFullRowsetName("ds_shopcomp", "ShopList_ItemCompare") == false))
                        ? null
                        : new ShopList_ItemCompareRow(dataRow);
        }
        
        /// <summary>
        /// Represents the enclosed C1.Data.C1DataRow object
        /// </summary>
        public C1.Data.C1DataRow Row {
            get {
                return this._c1DataRow;
            }
        }
        
        /// <summary>
        /// Represents the TableView name this row belonged to
        /// </summary>
        public static string TableViewName {
            get {
                return "ShopList_ItemCompare";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemCompare:ShoppingItemKey
        /// </summary>
        public int ShoppingItemKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemCompare:ShoppingItemKey's current value is null
        /// </summary>
        public bool IsShoppingItemKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemCompare:ShoppingItemKey
        /// </summary>
        public void SetShoppingItemKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemCompare:ShoppingItemKey"
        /// </summary>
        public static string FieldNameShoppingItemKey {
            get {
                return "ShoppingItemKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorShopKey
        /// </summary>
        public int VendorShopKey {
            get {
                // VendorShopKey sits at position 1 in this view, while ShoppingItemKey sits at
                // position 0.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorShopKey's current value is null
        /// </summary>
        public bool IsVendorShopKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorShopKey
        /// </summary>
        public void SetVendorShopKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemCompare:VendorShopKey"
        /// </summary>
        public static string FieldNameVendorShopKey {
            get {
                return "VendorShopKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemCompare:Max Date
        /// </summary>
        public System.DateTime Max_Date {
            get {
                // The DateTime cast comes straight from GetFieldValueNotNull, so IsMax_DateNull
                // should be checked first when the date can be missing.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemCompare:Max Date's current value is null
        /// </summary>
        public bool IsMax_DateNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemCompare:Max Date
        /// </summary>
        public void SetMax_DateNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemCompare:Max Date"
        /// </summary>
        public static string FieldNameMax_Date {
            get {
                // The column name holds a space, while the property name replaces it with an
                // underscore; lookups by name must use this string.
                return "Max Date";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorName
        /// </summary>
        public string VendorName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorName's current value is null
        /// </summary>
        public bool IsVendorNameNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorName
        /// </summary>
        public void SetVendorNameNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemCompare:VendorName"
        /// </summary>
        public static string FieldNameVendorName {
            get {
                return "VendorName";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorShopName
        /// </summary>
        public string VendorShopName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorShopName's current value is null
        /// </summary>
        public bool IsVendorShopNameNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemCompare:VendorShopName
        /// </summary>
        public void SetVendorShopNameNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemCompare:VendorShopName"
        /// </summary>
        public static string FieldNameVendorShopName {
            get {
                return "VendorShopName";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemCompare:Max Price
        /// </summary>
        public decimal Max_Price {
            get {
                // Max Price is read as decimal at position 5, so a value stored under another
                // numeric type would make the cast fail.
                return ((decimal)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemCompare:Max Price's current value is null
        /// </summary>
        public bool IsMax_PriceNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemCompare:Max Price
        /// </summary>
        public void SetMax_PriceNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemCompare:Max Price"
        /// </summary>
        public static string FieldNameMax_Price {
            get {
                // This is the literal column name with its space, not the property name.
                return "Max Price";
            }
        }
        
        /// <summary>
        /// Gets the C1.Data.C1DataRow object of the specified parent C1.Data.C1DataRow. The relation name is "ShopComp_ItemList - ShopList_ItemCompare"
        /// </summary>
        public ShopComp_ItemListRow GetShopComp_ItemListRow() {
            // The parent is looked up by the same relation name that the child getter on
            // ShopComp_ItemListRow uses, so the two literals must stay identical.
            C1.Data.C1DataRow relatedRow = this._c1DataRow.GetParentRow("ShopComp_ItemList - ShopList_ItemCompare");
            // A row with no parent under this relation gives null rather than an empty wrapper.
            return ((relatedRow == null)
                        ? null
                        : new ShopComp_ItemListRow(relatedRow));
        }
    }
}
