/*
 * Wraps untyped C1.Data.C1DataRow rows of the "ds_shopList" dataset in typed classes, one per
 * table or view: ShoppingListItems, ShopComp_ItemList, ShopList_ItemCompare and ShopList_ListCost.
 * Each wrapper holds only a reference to its row. Every getter reads, and every setter writes,
 * that row directly by column ordinal, so two wrappers over the same row see the same data.
 * Callers get a checked wrapper through the static Obj. The navigation methods build parent and
 * child wrappers by following named relations written as "Parent - Child". Static name properties
 * expose the table, field and relation strings for code that works with the raw row.
 */
namespace obdalia.DataObjects.ds_shopList {
    
    
    /// <summary>
    /// Typed view of one ShoppingListItems row. Ordinals 0 to 4 hold ShoppingListItemKey,
    /// ShoppingListKey, ShoppingItemKey, NeededQty and Notes.
    /// </summary>
    public class ShoppingListItemsRow {

        /// <summary>
        /// The wrapped row. It is assigned once in the constructor and never replaced, so the
        /// wrapper stays bound to this row for its whole lifetime.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Performs no check on r, so a null r yields a wrapper whose members throw
        /// NullReferenceException on first use; Obj is the checked public route.
        /// </summary>
        internal ShoppingListItemsRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        /// <summary>
        /// Public factory that returns null rather than throwing when r is null or does not belong
        /// to the ShoppingListItems rowset of ds_shopList, so callers must null-check the result.
        /// For example, passing a ShopList_ListCost row yields null.
        /// </summary>
        public static ShoppingListItemsRow Obj(C1.Data.C1DataRow r)
        {
            // The null test comes first so the short-circuiting || never calls CheckFullRowsetName
            // on a null row.
            if (((r == null) || (r.CheckFullRowsetName("ds_shopList", "ShoppingListItems") == false)))
            {
                return null;
            }
            else
            {
                return new ShoppingListItemsRow(r);
            }
        }

        /// <summary>
        /// Exposes the wrapped row for code that needs the untyped C1 API; writes made through it
        /// are the same values the typed properties read.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        /// Static table name, identical to the rowset name that Obj checks.
        /// </summary>
        public static string TableViewName
        {
            get
            {
                return "ShoppingListItems";
            }
        }

        /// <summary>
        /// Column 0. The getter unboxes whatever GetFieldValueNotNull returns straight to int, so
        /// any other boxed type, such as a long, throws InvalidCastException. Call
        /// IsShoppingListItemKeyNull first when the column may be empty.
        /// </summary>
        public int ShoppingListItemKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        /// <summary>
        /// Test with this before reading the int getter. To empty the column, use
        /// SetShoppingListItemKeyNull, since the int setter cannot express an empty value.
        /// </summary>
        public bool IsShoppingListItemKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetShoppingListItemKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Column name for lookups by name. The accessors read by position 0, not by this string,
        /// so reordering columns breaks them even if this name still matches.
        /// </summary>
        public static string FieldNameShoppingListItemKey
        {
            get
            {
                return "ShoppingListItemKey";
            }
        }

        public int ShoppingListKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsShoppingListKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetShoppingListKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameShoppingListKey
        {
            get
            {
                return "ShoppingListKey";
            }
        }

        /// <summary>
        /// Column 2, read and written the same way as the other int columns; check
        /// IsShoppingItemKeyNull before reading.
        /// </summary>
        public int ShoppingItemKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsShoppingItemKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetShoppingItemKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameShoppingItemKey
        {
            get
            {
                return "ShoppingItemKey";
            }
        }

        /// <summary>
        /// Column 3 holds a float. The unboxing cast needs exactly a boxed System.Single, so a
        /// boxed double in this column makes the getter throw InvalidCastException.
        /// </summary>
        public float NeededQty
        {
            get
            {
                return ((float)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsNeededQtyNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetNeededQtyNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameNeededQty
        {
            get
            {
                return "NeededQty";
            }
        }

        /// <summary>
        /// Column 4, read with a reference cast to string: a stored null passes through as null,
        /// while any non-string object throws InvalidCastException.
        /// </summary>
        public string Notes
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }

        /// <summary>
        /// Follows the "ShoppingLists - ShoppingListItems" relation upward. It returns null when
        /// GetParentRow finds no parent, so an orphan item gives null instead of an exception.
        /// </summary>
        public ShoppingListsRow GetShoppingListsRow()
        {
            C1.Data.C1DataRow r = this._c1DataRow.GetParentRow("ShoppingLists - ShoppingListItems");
            if ((r == null))
            {
                return null;
            }
            else
            {
                return new ShoppingListsRow(r);
            }
        }

        /// <summary>
        /// Wraps each child row of the "ShoppingListItems - ShopList_ItemListInfo" relation, in the
        /// order GetChildRows returns them. An item with no children gives an empty array, not
        /// null.
        /// </summary>
        public ShopList_ItemListInfoRow[] GetShopList_ItemListInfoRows()
        {
            C1.Data.C1DataRow[] r = this._c1DataRow.GetChildRows("ShoppingListItems - ShopList_ItemListInfo");
            int i;
            int n = r.Length;
            // n is an array Length and is never negative, so the checked conversion to uint always
            // succeeds and the array has exactly n slots.
            ShopList_ItemListInfoRow[] objs = new ShopList_ItemListInfoRow[((int)(checked((uint)n)))];
            for (i = 0; (i < n); i = (i + 1))
            {
                objs[i] = new ShopList_ItemListInfoRow(r[i]);
            }
            return objs;
        }

        /// <summary>
        /// Relation name used by GetShopList_ItemListInfoRows. The table before " - " is the parent
        /// and the one after is the child.
        /// </summary>
        public static string RelationNameShoppingListItems___ShopList_ItemListInfo
        {
            get
            {
                return "ShoppingListItems - ShopList_ItemListInfo";
            }
        }

        /// <summary>
        /// Same pattern over the "ShoppingListItems - ShoppingListVendors" relation: one wrapper
        /// per child row, and an empty array when there are none.
        /// </summary>
        public ShoppingListVendorsRow[] GetShoppingListVendorsRows()
        {
            C1.Data.C1DataRow[] r = this._c1DataRow.GetChildRows("ShoppingListItems - ShoppingListVendors");
            int i;
            int n = r.Length;
            ShoppingListVendorsRow[] objs = new ShoppingListVendorsRow[((int)(checked((uint)n)))];
            for (i = 0; (i < n); i = (i + 1))
            {
                objs[i] = new ShoppingListVendorsRow(r[i]);
            }
            return objs;
        }

        public static string RelationNameShoppingListItems___ShoppingListVendors
        {
            get
            {
                return "ShoppingListItems - ShoppingListVendors";
            }
        }
    }

    /// <summary>
    /// Typed view of a ShopComp_ItemList row: column 0 is ShoppingItemKey and column 1 is Item. It
    /// is the parent side of ShopList_ItemCompare.
    /// </summary>
    public class ShopComp_ItemListRow {

        private C1.Data.C1DataRow _c1DataRow;

        internal ShopComp_ItemListRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        /// <summary>
        /// Same guard as the other Obj factories, applied to the ShopComp_ItemList rowset: a null
        /// or foreign row gives null.
        /// </summary>
        public static ShopComp_ItemListRow Obj(C1.Data.C1DataRow r)
        {
            if (((r == null) || (r.CheckFullRowsetName("ds_shopList", "ShopComp_ItemList") == false)))
            {
                return null;
            }
            else
            {
                return new ShopComp_ItemListRow(r);
            }
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return "ShopComp_ItemList";
            }
        }

        public int ShoppingItemKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsShoppingItemKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetShoppingItemKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameShoppingItemKey
        {
            get
            {
                return "ShoppingItemKey";
            }
        }

        /// <summary>
        /// Column 1, read with a reference cast, so a stored null comes back as null while other
        /// types throw.
        /// </summary>
        public string Item
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsItemNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetItemNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameItem
        {
            get
            {
                return "Item";
            }
        }

        /// <summary>
        /// Wraps every child in "ShopComp_ItemList - ShopList_ItemCompare". Each result's
        /// GetShopComp_ItemListRow walks the same relation back to a wrapper over this row.
        /// </summary>
        public ShopList_ItemCompareRow[] GetShopList_ItemCompareRows()
        {
            C1.Data.C1DataRow[] r = this._c1DataRow.GetChildRows("ShopComp_ItemList - ShopList_ItemCompare");
            int i;
            int n = r.Length;
            ShopList_ItemCompareRow[] objs = new ShopList_ItemCompareRow[((int)(checked((uint)n)))];
            for (i = 0; (i < n); i = (i + 1))
            {
                objs[i] = new ShopList_ItemCompareRow(r[i]);
            }
            return objs;
        }

        public static string RelationNameShopComp_ItemList___ShopList_ItemCompare
        {
            get
            {
                return "ShopComp_ItemList - ShopList_ItemCompare";
            }
        }
    }

    /// <summary>
    /// Typed view of a ShopList_ItemCompare row, ordinals 0 to 5: ShoppingItemKey, VendorShopKey,
    /// Max_Date, VendorName, VendorShopName and Max_Price.
    /// </summary>
    public class ShopList_ItemCompareRow {

        private C1.Data.C1DataRow _c1DataRow;

        internal ShopList_ItemCompareRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        public static ShopList_ItemCompareRow Obj(C1.Data.C1DataRow r)
        {
            if (((r == null) || (r.CheckFullRowsetName("ds_shopList", "ShopList_ItemCompare") == false)))
            {
                return null;
            }
            else
            {
                return new ShopList_ItemCompareRow(r);
            }
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return "ShopList_ItemCompare";
            }
        }

        public int ShoppingItemKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsShoppingItemKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetShoppingItemKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameShoppingItemKey
        {
            get
            {
                return "ShoppingItemKey";
            }
        }

        public int VendorShopKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsVendorShopKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetVendorShopKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameVendorShopKey
        {
            get
            {
                return "VendorShopKey";
            }
        }

        /// <summary>
        /// Column 2, unboxed to System.DateTime. The getter has no null to return, so test
        /// IsMax_DateNull first.
        /// </summary>
        public System.DateTime Max_Date
        {
            get
            {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsMax_DateNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetMax_DateNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        /// <summary>
        /// The returned name contains a space ("Max Date"), unlike the property, so code that looks
        /// fields up by name must use this string and not the property name.
        /// </summary>
        public static string FieldNameMax_Date
        {
            get
            {
                return "Max Date";
            }
        }

        public string VendorName
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsVendorNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetVendorNameNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameVendorName
        {
            get
            {
                return "VendorName";
            }
        }

        public string VendorShopName
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsVendorShopNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetVendorShopNameNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameVendorShopName
        {
            get
            {
                return "VendorShopName";
            }
        }

        /// <summary>
        /// Column 5, unboxed to decimal. The row must hold a boxed decimal, because a boxed double
        /// here makes the getter throw.
        /// </summary>
        public decimal Max_Price
        {
            get
            {
                return ((decimal)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsMax_PriceNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetMax_PriceNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }

        /// <summary>
        /// Another field name with a space, differing from the property name Max_Price.
        /// </summary>
        public static string FieldNameMax_Price
        {
            get
            {
                return "Max Price";
            }
        }

        /// <summary>
        /// Returns the parent ShopComp_ItemList wrapper, or null when GetParentRow finds none. It
        /// uses the internal constructor, so no rowset check is repeated.
        /// </summary>
        public ShopComp_ItemListRow GetShopComp_ItemListRow()
        {
            C1.Data.C1DataRow r = this._c1DataRow.GetParentRow("ShopComp_ItemList - ShopList_ItemCompare");
            if ((r == null))
            {
                return null;
            }
            else
            {
                return new ShopComp_ItemListRow(r);
            }
        }
    }

    /// <summary>
    /// Typed view of a ShopList_ListCost row: ShoppingListKey and a decimal cost. It is a child of
    /// ShoppingLists through "ShoppingLists - ShopList_ListCost".
    /// </summary>
    public class ShopList_ListCostRow {

        private C1.Data.C1DataRow _c1DataRow;

        internal ShopList_ListCostRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        public static ShopList_ListCostRow Obj(C1.Data.C1DataRow r)
        {
            if (((r == null) || (r.CheckFullRowsetName("ds_shopList", "ShopList_ListCost") == false)))
            {
                return null;
            }
            else
            {
                return new ShopList_ListCostRow(r);
            }
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        public static string TableViewName
        {
            get
            {
                return "ShopList_ListCost";
            }
        }

        public int ShoppingListKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsShoppingListKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetShoppingListKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameShoppingListKey
        {
            get
            {
                return "ShoppingListKey";
            }
        }

        /// <summary>
        /// Column 1, unboxed to decimal; test IsShop_List_CostNull first when the cost may be
        /// empty.
        /// </summary>
        public decimal Shop_List_Cost
        {
            get
            {
                return ((decimal)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsShop_List_CostNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetShop_List_CostNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        /// <summary>
        /// Field name with spaces, different from the property name Shop_List_Cost.
        /// </summary>
        public static string FieldNameShop_List_Cost
        {
            get
            {
                return "Shop List Cost";
            }
        }

        /// <summary>
        /// Walks "ShoppingLists - ShopList_ListCost" up to the owning list, returning null when
        /// there is no parent row.
        /// </summary>
        public ShoppingListsRow GetShoppingListsRow()
        {
            C1.Data.C1DataRow r = this._c1DataRow.GetParentRow("ShoppingLists - ShopList_ListCost");
            if ((r == null))
            {
                return null;
            }
            else
            {
                return new ShoppingListsRow(r);
            }
        }
    }
}
