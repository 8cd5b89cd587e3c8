namespace obdalia.DataObjects.ds_shopList {
    
    
    /// <summary>
    ///Represents strong named ShoppingListsRow'sdataRow.
    /// </summary>
    public class ShoppingListsRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal ShoppingListsRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns the ShoppingListsRow object if passed-in argument is an C1.Data.C1DataRow object representing row in the "ShoppingLists" table and the associated TableView is named "ShoppingLists"; otherwise, it returns null.
        /// </summary>
        public static ShoppingListsRow Obj(C1.Data.C1DataRow dataRow) {
            // Only a row of "ShoppingLists" in the "ds_shopList" rowset is wrapped; anything else,
            // including null, gives null.
            return ((dataRow == null)
                        || (dataRow.CheckFullRowsetName("ds_shopList", "ShoppingLists") == false))
                        ? null
                        : new ShoppingListsRow(dataRow);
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
                return "ShoppingLists";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShoppingLists:ShoppingListKey
        /// </summary>
        public int ShoppingListKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShoppingLists:ShoppingListKey's current value is null
        /// </summary>
        public bool IsShoppingListKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShoppingLists:ShoppingListKey
        /// </summary>
        public void SetShoppingListKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShoppingLists:ShoppingListKey"
        /// </summary>
        public static string FieldNameShoppingListKey {
            get {
                return "ShoppingListKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShoppingLists:ListDate
        /// </summary>
        public System.DateTime ListDate {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShoppingLists:ListDate's current value is null
        /// </summary>
        public bool IsListDateNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShoppingLists:ListDate
        /// </summary>
        public void SetListDateNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShoppingLists:ListDate"
        /// </summary>
        public static string FieldNameListDate {
            get {
                return "ListDate";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShoppingLists:ListName
        /// </summary>
        public string ListName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShoppingLists:ListName's current value is null
        /// </summary>
        public bool IsListNameNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShoppingLists:ListName
        /// </summary>
        public void SetListNameNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShoppingLists:ListName"
        /// </summary>
        public static string FieldNameListName {
            get {
                return "ListName";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShoppingLists:ActiveFlag
        /// </summary>
        public bool ActiveFlag {
            get {
                // ActiveFlag is cast to bool with no null check, so a null column has to be tested
                // with IsActiveFlagNull before it is read.
                return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShoppingLists:ActiveFlag's current value is null
        /// </summary>
        public bool IsActiveFlagNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShoppingLists:ActiveFlag
        /// </summary>
        public void SetActiveFlagNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShoppingLists:ActiveFlag"
        /// </summary>
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        /// <summary>
        /// Gets the child rows of an C1.Data.C1DataRow. The relation name is "ShoppingLists - ShopList_EventStatus"
        /// </summary>
        public ShopList_EventStatusRow[] GetShopList_EventStatusRows() {
            // This relation string must match RelationNameShoppingLists___ShopList_EventStatus and
            // the string passed to GetParentRow in ShopList_EventStatusRow.
            C1.Data.C1DataRow[] relatedRows = this._c1DataRow.GetChildRows("ShoppingLists - ShopList_EventStatus");
            int rowsCount = relatedRows.Length;
            // When there are no child rows this is an empty array, never null.
            ShopList_EventStatusRow[] shopList_EventStatusRows = new ShopList_EventStatusRow[rowsCount];
            for (int i=0; (i < rowsCount); i = (i + 1)) {
                shopList_EventStatusRows[i] = new ShopList_EventStatusRow(relatedRows[i]);
            }
            return shopList_EventStatusRows;
        }

        /// <summary>
        /// Gets the child rows of an C1.Data.C1DataRow. The relation name is "ShoppingLists - ShoppingListItems"
        /// </summary>
        public ShoppingListItemsRow[] GetShoppingListItemsRows() {
            // Each child is wrapped directly through the internal constructor, so no table-name
            // check is made on these rows.
            C1.Data.C1DataRow[] relatedRows = this._c1DataRow.GetChildRows("ShoppingLists - ShoppingListItems");
            int rowsCount = relatedRows.Length;
            ShoppingListItemsRow[] shoppingListItemsRows = new ShoppingListItemsRow[rowsCount];
            for (int i=0; (i < rowsCount); i = (i + 1)) {
                shoppingListItemsRows[i] = new ShoppingListItemsRow(relatedRows[i]);
            }
            return shoppingListItemsRows;
        }

        /// <summary>
        /// Gets the child rows of an C1.Data.C1DataRow. The relation name is "ShoppingLists - ShopList_ListCost"
        /// </summary>
        public ShopList_ListCostRow[] GetShopList_ListCostRows() {
            // ShopList_ListCostRow is used here, and this array is empty when no cost rows are
            // related.
            C1.Data.C1DataRow[] relatedRows = this._c1DataRow.GetChildRows("ShoppingLists - ShopList_ListCost");
            int rowsCount = relatedRows.Length;
            ShopList_ListCostRow[] shopList_ListCostRows = new ShopList_ListCostRow[rowsCount];
            for (int i=0; (i < rowsCount); i = (i + 1)) {
                shopList_ListCostRows[i] = new ShopList_ListCostRow(relatedRows[i]);
            }
            return shopList_ListCostRows;
        }
        /// <summary>
        /// Represents strong named DataRelation "ShoppingLists - ShopList_EventStatus".
        /// </summary>
        public static string RelationNameShoppingLists___ShopList_EventStatus {
            get {
                return "ShoppingLists - ShopList_EventStatus";
            }
        }
        /// <summary>
        /// Represents strong named DataRelation "ShoppingLists - ShoppingListItems".
        /// </summary>
        public static string RelationNameShoppingLists___ShoppingListItems {
            get {
                return "ShoppingLists - ShoppingListItems";
            }
        }
        /// <summary>
        /// Represents strong named DataRelation "ShoppingLists - ShopList_ListCost".
        /// </summary>
        public static string RelationNameShoppingLists___ShopList_ListCost {
            get {
                return "ShoppingLists - ShopList_ListCost";
            }
        }
    }
    
    /// <summary>
    ///Represents strong named ShopList_ItemListRow'sdataRow.
    /// </summary>
    public class ShopList_ItemListRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal ShopList_ItemListRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns the ShopList_ItemListRow object if passed-in argument is an C1.Data.C1DataRow object representing row in the "ShopList_ItemList" table and the associated TableView is named "ShopList_ItemList"; otherwise, it returns null.
        /// </summary>
        public static ShopList_ItemListRow Obj(C1.Data.C1DataRow dataRow) {
            // The rowset name "ShopList_ItemList" must match the TableViewName below for Obj to
            // accept any row.
            return ((dataRow == null)
                        || (dataRow.CheckFullRowsetName("ds_shopList", "ShopList_ItemList") == false))
                        ? null
                        : new ShopList_ItemListRow(dataRow);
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
                return "ShopList_ItemList";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:ShoppingItemKey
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
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:ShoppingItemKey's current value is null
        /// </summary>
        public bool IsShoppingItemKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:ShoppingItemKey
        /// </summary>
        public void SetShoppingItemKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:ShoppingItemKey"
        /// </summary>
        public static string FieldNameShoppingItemKey {
            get {
                return "ShoppingItemKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:Item
        /// </summary>
        public string Item {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:Item's current value is null
        /// </summary>
        public bool IsItemNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:Item
        /// </summary>
        public void SetItemNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:Item"
        /// </summary>
        public static string FieldNameItem {
            get {
                return "Item";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:Conservation
        /// </summary>
        public string Conservation {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:Conservation's current value is null
        /// </summary>
        public bool IsConservationNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:Conservation
        /// </summary>
        public void SetConservationNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:Conservation"
        /// </summary>
        public static string FieldNameConservation {
            get {
                return "Conservation";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:Item Name
        /// </summary>
        public string Item_Name {
            get {
                // "Item Name" at position 3 is a separate column from Item at position 1, even
                // though both are strings.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:Item Name's current value is null
        /// </summary>
        public bool IsItem_NameNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:Item Name
        /// </summary>
        public void SetItem_NameNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:Item Name"
        /// </summary>
        public static string FieldNameItem_Name {
            get {
                return "Item Name";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:Manufacturer
        /// </summary>
        public string Manufacturer {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:Manufacturer's current value is null
        /// </summary>
        public bool IsManufacturerNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:Manufacturer
        /// </summary>
        public void SetManufacturerNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:Manufacturer"
        /// </summary>
        public static string FieldNameManufacturer {
            get {
                return "Manufacturer";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:Container
        /// </summary>
        public string Container {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:Container's current value is null
        /// </summary>
        public bool IsContainerNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:Container
        /// </summary>
        public void SetContainerNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:Container"
        /// </summary>
        public static string FieldNameContainer {
            get {
                return "Container";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:ServingSize
        /// </summary>
        public double ServingSize {
            get {
                // ServingSize is read as double, while the quantities in the other views are read
                // as float, so each getter's cast must match its column's stored type.
                return ((double)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:ServingSize's current value is null
        /// </summary>
        public bool IsServingSizeNull() {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:ServingSize
        /// </summary>
        public void SetServingSizeNull() {
            this._c1DataRow.SetFieldValueNull(6);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:ServingSize"
        /// </summary>
        public static string FieldNameServingSize {
            get {
                return "ServingSize";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:Contents
        /// </summary>
        public string Contents {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:Contents's current value is null
        /// </summary>
        public bool IsContentsNull() {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:Contents
        /// </summary>
        public void SetContentsNull() {
            this._c1DataRow.SetFieldValueNull(7);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:Contents"
        /// </summary>
        public static string FieldNameContents {
            get {
                return "Contents";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemList:UOM
        /// </summary>
        public string UOM {
            get {
                // UOM is the last column, at position 8; a column added before it would move every
                // index that follows.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemList:UOM's current value is null
        /// </summary>
        public bool IsUOMNull() {
            return this._c1DataRow.IsFieldValueNull(8);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemList:UOM
        /// </summary>
        public void SetUOMNull() {
            this._c1DataRow.SetFieldValueNull(8);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemList:UOM"
        /// </summary>
        public static string FieldNameUOM {
            get {
                return "UOM";
            }
        }
    }
    
    /// <summary>
    ///Represents strong named ShopList_ShopNameRow'sdataRow.
    /// </summary>
    public class ShopList_ShopNameRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal ShopList_ShopNameRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns the ShopList_ShopNameRow object if passed-in argument is an C1.Data.C1DataRow object representing row in the "ShopList_ShopName" table and the associated TableView is named "ShopList_ShopName"; otherwise, it returns null.
        /// </summary>
        public static ShopList_ShopNameRow Obj(C1.Data.C1DataRow dataRow) {
            // Only a row of "ShopList_ShopName" in the "ds_shopList" rowset is accepted.
            return ((dataRow == null)
                        || (dataRow.CheckFullRowsetName("ds_shopList", "ShopList_ShopName") == false))
                        ? null
                        : new ShopList_ShopNameRow(dataRow);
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
                return "ShopList_ShopName";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ShopName:VendorShopKey
        /// </summary>
        public int VendorShopKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ShopName:VendorShopKey's current value is null
        /// </summary>
        public bool IsVendorShopKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ShopName:VendorShopKey
        /// </summary>
        public void SetVendorShopKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ShopName:VendorShopKey"
        /// </summary>
        public static string FieldNameVendorShopKey {
            get {
                return "VendorShopKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ShopName:VendorName
        /// </summary>
        public string VendorName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ShopName:VendorName's current value is null
        /// </summary>
        public bool IsVendorNameNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ShopName:VendorName
        /// </summary>
        public void SetVendorNameNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ShopName:VendorName"
        /// </summary>
        public static string FieldNameVendorName {
            get {
                return "VendorName";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ShopName:VendorShopName
        /// </summary>
        public string VendorShopName {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ShopName:VendorShopName's current value is null
        /// </summary>
        public bool IsVendorShopNameNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ShopName:VendorShopName
        /// </summary>
        public void SetVendorShopNameNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ShopName:VendorShopName"
        /// </summary>
        public static string FieldNameVendorShopName {
            get {
                return "VendorShopName";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ShopName:Shop Name
        /// </summary>
        public string Shop_Name {
            get {
                // Shop Name at position 3 is a separate column from VendorShopName at position 2.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ShopName:Shop Name's current value is null
        /// </summary>
        public bool IsShop_NameNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ShopName:Shop Name
        /// </summary>
        public void SetShop_NameNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ShopName:Shop Name"
        /// </summary>
        public static string FieldNameShop_Name {
            get {
                return "Shop Name";
            }
        }
    }
    
    /// <summary>
    ///Represents strong named ShopList_ItemListInfoRow'sdataRow.
    /// </summary>
    public class ShopList_ItemListInfoRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal ShopList_ItemListInfoRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns the ShopList_ItemListInfoRow object if passed-in argument is an C1.Data.C1DataRow object representing row in the "ShopList_ItemListInfo" table and the associated TableView is named "ShopList_ItemListInfo"; otherwise, it returns null.
        /// </summary>
        public static ShopList_ItemListInfoRow Obj(C1.Data.C1DataRow dataRow) {
            // Only a row of "ShopList_ItemListInfo" is accepted; any other row or a null one gives
            // null.
            return ((dataRow == null)
                        || (dataRow.CheckFullRowsetName("ds_shopList", "ShopList_ItemListInfo") == false))
                        ? null
                        : new ShopList_ItemListInfoRow(dataRow);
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
                return "ShopList_ItemListInfo";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemListInfo:ShoppingListItemKey
        /// </summary>
        public int ShoppingListItemKey {
            get {
                // In this view ShoppingListItemKey is at position 0 and ShoppingItemKey at
                // position 2, so the indexes differ from the other views.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemListInfo:ShoppingListItemKey's current value is null
        /// </summary>
        public bool IsShoppingListItemKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemListInfo:ShoppingListItemKey
        /// </summary>
        public void SetShoppingListItemKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemListInfo:ShoppingListItemKey"
        /// </summary>
        public static string FieldNameShoppingListItemKey {
            get {
                return "ShoppingListItemKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemListInfo:Item
        /// </summary>
        public string Item {
            get {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemListInfo:Item's current value is null
        /// </summary>
        public bool IsItemNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemListInfo:Item
        /// </summary>
        public void SetItemNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemListInfo:Item"
        /// </summary>
        public static string FieldNameItem {
            get {
                return "Item";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemListInfo:ShoppingItemKey
        /// </summary>
        public int ShoppingItemKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemListInfo:ShoppingItemKey's current value is null
        /// </summary>
        public bool IsShoppingItemKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemListInfo:ShoppingItemKey
        /// </summary>
        public void SetShoppingItemKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemListInfo:ShoppingItemKey"
        /// </summary>
        public static string FieldNameShoppingItemKey {
            get {
                return "ShoppingItemKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_ItemListInfo:NeededQty
        /// </summary>
        public float NeededQty {
            get {
                // NeededQty is cast to float; a null value must be tested with IsNeededQtyNull
                // before this getter is called.
                return ((float)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_ItemListInfo:NeededQty's current value is null
        /// </summary>
        public bool IsNeededQtyNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_ItemListInfo:NeededQty
        /// </summary>
        public void SetNeededQtyNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_ItemListInfo:NeededQty"
        /// </summary>
        public static string FieldNameNeededQty {
            get {
                return "NeededQty";
            }
        }
        
        /// <summary>
        /// Gets the C1.Data.C1DataRow object of the specified parent C1.Data.C1DataRow. The relation name is "ShoppingListItems - ShopList_ItemListInfo"
        /// </summary>
        public ShoppingListItemsRow GetShoppingListItemsRow() {
            // The parent comes through "ShoppingListItems - ShopList_ItemListInfo", and the result
            // is null when no parent row is linked.
            C1.Data.C1DataRow relatedRow = this._c1DataRow.GetParentRow("ShoppingListItems - ShopList_ItemListInfo");
            return ((relatedRow == null)
                        ? null
                        : new ShoppingListItemsRow(relatedRow));
        }
    }
    
    /// <summary>
    ///Represents strong named ShopList_EventStatusRow'sdataRow.
    /// </summary>
    public class ShopList_EventStatusRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal ShopList_EventStatusRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns the ShopList_EventStatusRow object if passed-in argument is an C1.Data.C1DataRow object representing row in the "ShopList_EventStatus" table and the associated TableView is named "ShopList_EventStatus"; otherwise, it returns null.
        /// </summary>
        public static ShopList_EventStatusRow Obj(C1.Data.C1DataRow dataRow) {
            // Only a row of "ShopList_EventStatus" in the "ds_shopList" rowset is wrapped.
            return ((dataRow == null)
                        || (dataRow.CheckFullRowsetName("ds_shopList", "ShopList_EventStatus") == false))
                        ? null
                        : new ShopList_EventStatusRow(dataRow);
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
                return "ShopList_EventStatus";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingListKey
        /// </summary>
        public int ShoppingListKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingListKey's current value is null
        /// </summary>
        public bool IsShoppingListKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingListKey
        /// </summary>
        public void SetShoppingListKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_EventStatus:ShoppingListKey"
        /// </summary>
        public static string FieldNameShoppingListKey {
            get {
                return "ShoppingListKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingEventKey
        /// </summary>
        public int ShoppingEventKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingEventKey's current value is null
        /// </summary>
        public bool IsShoppingEventKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingEventKey
        /// </summary>
        public void SetShoppingEventKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_EventStatus:ShoppingEventKey"
        /// </summary>
        public static string FieldNameShoppingEventKey {
            get {
                return "ShoppingEventKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingDate
        /// </summary>
        public System.DateTime ShoppingDate {
            get {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingDate's current value is null
        /// </summary>
        public bool IsShoppingDateNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_EventStatus:ShoppingDate
        /// </summary>
        public void SetShoppingDateNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_EventStatus:ShoppingDate"
        /// </summary>
        public static string FieldNameShoppingDate {
            get {
                return "ShoppingDate";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_EventStatus:VendorName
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
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_EventStatus:VendorName's current value is null
        /// </summary>
        public bool IsVendorNameNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_EventStatus:VendorName
        /// </summary>
        public void SetVendorNameNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_EventStatus:VendorName"
        /// </summary>
        public static string FieldNameVendorName {
            get {
                return "VendorName";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_EventStatus:VendorShopName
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
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_EventStatus:VendorShopName's current value is null
        /// </summary>
        public bool IsVendorShopNameNull() {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_EventStatus:VendorShopName
        /// </summary>
        public void SetVendorShopNameNull() {
            this._c1DataRow.SetFieldValueNull(4);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_EventStatus:VendorShopName"
        /// </summary>
        public static string FieldNameVendorShopName {
            get {
                return "VendorShopName";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShopList_EventStatus:EventStatus
        /// </summary>
        public string EventStatus {
            get {
                // EventStatus is a plain string, and its allowed values are not limited in this
                // class.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShopList_EventStatus:EventStatus's current value is null
        /// </summary>
        public bool IsEventStatusNull() {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShopList_EventStatus:EventStatus
        /// </summary>
        public void SetEventStatusNull() {
            this._c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShopList_EventStatus:EventStatus"
        /// </summary>
        public static string FieldNameEventStatus {
            get {
                return "EventStatus";
            }
        }
        
        /// <summary>
        /// Gets the C1.Data.C1DataRow object of the specified parent C1.Data.C1DataRow. The relation name is "ShoppingLists - ShopList_EventStatus"
        /// </summary>
        public ShoppingListsRow GetShoppingListsRow() {
            // This relation name must match the one used by
            // ShoppingListsRow.GetShopList_EventStatusRows.
            C1.Data.C1DataRow relatedRow = this._c1DataRow.GetParentRow("ShoppingLists - ShopList_EventStatus");
            return ((relatedRow == null)
                        ? null
                        : new ShoppingListsRow(relatedRow));
        }
    }
    
    /// <summary>
    ///Represents strong named ShoppingListVendorsRow'sdataRow.
    /// </summary>
    public class ShoppingListVendorsRow {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        internal ShoppingListVendorsRow(C1.Data.C1DataRow dataRow) {
            this._c1DataRow = dataRow;
        }

        /// <summary>
        /// Returns the ShoppingListVendorsRow object if passed-in argument is an C1.Data.C1DataRow object representing row in the "ShoppingListVendors" table and the associated TableView is named "ShoppingListVendors"; otherwise, it returns null.
        /// </summary>
        public static ShoppingListVendorsRow Obj(C1.Data.C1DataRow dataRow) {
            // Only a row of "ShoppingListVendors" in the "ds_shopList" rowset is wrapped.
            return ((dataRow == null)
                        || (dataRow.CheckFullRowsetName("ds_shopList", "ShoppingListVendors") == false))
                        ? null
                        : new ShoppingListVendorsRow(dataRow);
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
                return "ShoppingListVendors";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShoppingListVendors:ShoppingListVendorKey
        /// </summary>
        public int ShoppingListVendorKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShoppingListVendors:ShoppingListVendorKey's current value is null
        /// </summary>
        public bool IsShoppingListVendorKeyNull() {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShoppingListVendors:ShoppingListVendorKey
        /// </summary>
        public void SetShoppingListVendorKeyNull() {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShoppingListVendors:ShoppingListVendorKey"
        /// </summary>
        public static string FieldNameShoppingListVendorKey {
            get {
                return "ShoppingListVendorKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShoppingListVendors:ShoppingListItemKey
        /// </summary>
        public int ShoppingListItemKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShoppingListVendors:ShoppingListItemKey's current value is null
        /// </summary>
        public bool IsShoppingListItemKeyNull() {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShoppingListVendors:ShoppingListItemKey
        /// </summary>
        public void SetShoppingListItemKeyNull() {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShoppingListVendors:ShoppingListItemKey"
        /// </summary>
        public static string FieldNameShoppingListItemKey {
            get {
                return "ShoppingListItemKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShoppingListVendors:VendorShopKey
        /// </summary>
        public int VendorShopKey {
            get {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShoppingListVendors:VendorShopKey's current value is null
        /// </summary>
        public bool IsVendorShopKeyNull() {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShoppingListVendors:VendorShopKey
        /// </summary>
        public void SetVendorShopKeyNull() {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShoppingListVendors:VendorShopKey"
        /// </summary>
        public static string FieldNameVendorShopKey {
            get {
                return "VendorShopKey";
            }
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column:ShoppingListVendors:ShopQty
        /// </summary>
        public float ShopQty {
            get {
                // ShopQty is cast to float with no null check, so IsShopQtyNull must be tested
                // first when the column may be null.
                return ((float)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        /// <summary>
        /// Determines whether the C1.Data.C1DataRow's column:ShoppingListVendors:ShopQty's current value is null
        /// </summary>
        public bool IsShopQtyNull() {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        /// <summary>
        /// Assigns null to the C1.Data.C1DataRow's column:ShoppingListVendors:ShopQty
        /// </summary>
        public void SetShopQtyNull() {
            this._c1DataRow.SetFieldValueNull(3);
        }

        /// <summary>
        /// Represents C1.Data.C1DataRow's column name: "ShoppingListVendors:ShopQty"
        /// </summary>
        public static string FieldNameShopQty {
            get {
                return "ShopQty";
            }
        }
        
        /// <summary>
        /// Gets the C1.Data.C1DataRow object of the specified parent C1.Data.C1DataRow. The relation name is "ShoppingListItems - ShoppingListVendors"
        /// </summary>
        public ShoppingListItemsRow GetShoppingListItemsRow() {
            // The parent comes through "ShoppingListItems - ShoppingListVendors", and the result
            // is null when no parent row is linked.
            C1.Data.C1DataRow relatedRow = this._c1DataRow.GetParentRow("ShoppingListItems - ShoppingListVendors");
            return ((relatedRow == null)
                        ? null
                        : new ShoppingListItemsRow(relatedRow));
        }
    }
}
