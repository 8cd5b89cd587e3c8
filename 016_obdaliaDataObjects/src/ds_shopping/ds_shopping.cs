/*
 * Wraps untyped C1.Data.C1DataRow rows of the "ds_shopping" dataset in typed classes:
 * ShopEvent_Status, ShoppingEvents, ShopEvent_StorLoc, ShopEvent_AthleteInfo and
 * ShoppingEventItems. Each wrapper keeps only its row reference and reads or writes columns by
 * ordinal, casting each value to the property type. Each column also has IsXNull and SetXNull
 * companions for empty values. Obj is the checked entry point and returns null for a null row or a
 * row from another rowset. ShoppingEventsRow reaches four child tables and its ShopEvent_Shop
 * parent, and ShoppingEventItemsRow links back to its event and down to item list info, all
 * through relation strings written as "Parent - Child".
 */
namespace obdalia.DataObjects.ds_shopping {
    
    
    /// <summary>
    /// Typed view of a ShopEvent_Status row: column 0 is EvenStatusKey and column 1 is
    /// EventStatusDesc.
    /// </summary>
    public class ShopEvent_StatusRow {

        /// <summary>
        /// The only state: the wrapped row, assigned once in the constructor.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// No rowset check here, unlike Obj. A null r yields a wrapper whose members throw
        /// NullReferenceException when used.
        /// </summary>
        internal ShopEvent_StatusRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        /// <summary>
        /// Returns null instead of throwing for a null row or for a row outside the
        /// ShopEvent_Status rowset of ds_shopping. The || short-circuits, so CheckFullRowsetName is
        /// only called on a non-null row.
        /// </summary>
        public static ShopEvent_StatusRow Obj(C1.Data.C1DataRow r)
        {
            if (((r == null) || (r.CheckFullRowsetName("ds_shopping", "ShopEvent_Status") == false)))
            {
                return null;
            }
            else
            {
                return new ShopEvent_StatusRow(r);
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
                return "ShopEvent_Status";
            }
        }

        /// <summary>
        /// Column 0, unboxed to int. The boxed value must be exactly an int, so check
        /// IsEvenStatusKeyNull before reading a column that may be empty.
        /// </summary>
        public int EvenStatusKey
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

        public bool IsEvenStatusKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetEvenStatusKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        /// <summary>
        /// Field name for column 0. The accessors use the ordinal, so reordering columns breaks
        /// them even if this name still matches.
        /// </summary>
        public static string FieldNameEvenStatusKey
        {
            get
            {
                return "EvenStatusKey";
            }
        }

        /// <summary>
        /// Column 1, read with a reference cast to string: a stored null passes through, and any
        /// other non-string object throws InvalidCastException.
        /// </summary>
        public string EventStatusDesc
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

        public bool IsEventStatusDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetEventStatusDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameEventStatusDesc
        {
            get
            {
                return "EventStatusDesc";
            }
        }
    }

    /// <summary>
    /// Typed view of a ShoppingEvents row with eight columns, ordinals 0 to 7: event key, vendor
    /// shop key, athlete key, notes, date, status, duration and list key. It is the hub of this
    /// dataset: parent of four child tables and child of ShopEvent_Shop.
    /// </summary>
    public class ShoppingEventsRow {

        private C1.Data.C1DataRow _c1DataRow;

        internal ShoppingEventsRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        /// <summary>
        /// Checked factory for the ShoppingEvents rowset. For example, passing a ShoppingEventItems
        /// row here returns null.
        /// </summary>
        public static ShoppingEventsRow Obj(C1.Data.C1DataRow r)
        {
            if (((r == null) || (r.CheckFullRowsetName("ds_shopping", "ShoppingEvents") == false)))
            {
                return null;
            }
            else
            {
                return new ShoppingEventsRow(r);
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
                return "ShoppingEvents";
            }
        }

        public int ShoppingEventKey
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

        public bool IsShoppingEventKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetShoppingEventKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameShoppingEventKey
        {
            get
            {
                return "ShoppingEventKey";
            }
        }

        /// <summary>
        /// Column 1; like the other int columns, read it only when IsVendorShopKeyNull is false.
        /// </summary>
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
        /// Column 2 holds an athlete key, the same field name that ShopEvent_AthleteInfoRow keeps
        /// at its ordinal 0.
        /// </summary>
        public int AthleteKey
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

        public bool IsAthleteKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetAthleteKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameAthleteKey
        {
            get
            {
                return "AthleteKey";
            }
        }

        public string ShoppingNotes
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

        public bool IsShoppingNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetShoppingNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameShoppingNotes
        {
            get
            {
                return "ShoppingNotes";
            }
        }

        /// <summary>
        /// Column 4, unboxed to System.DateTime. The getter has no null to return, so test an empty
        /// date with IsShoppingDateNull.
        /// </summary>
        public System.DateTime ShoppingDate
        {
            get
            {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsShoppingDateNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetShoppingDateNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameShoppingDate
        {
            get
            {
                return "ShoppingDate";
            }
        }

        /// <summary>
        /// Column 5 stores the status as a plain int, and the setter writes whatever value it is
        /// given straight to the row.
        /// </summary>
        public int EventStatus
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsEventStatusNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetEventStatusNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameEventStatus
        {
            get
            {
                return "EventStatus";
            }
        }

        /// <summary>
        /// Column 6 is a float, so the unboxing cast needs a boxed System.Single; a double stored
        /// here makes the getter throw InvalidCastException.
        /// </summary>
        public float ShoppingDuration
        {
            get
            {
                return ((float)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsShoppingDurationNull()
        {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetShoppingDurationNull()
        {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameShoppingDuration
        {
            get
            {
                return "ShoppingDuration";
            }
        }

        /// <summary>
        /// Column 7, the last ordinal of this row. SetShoppingListKeyNull is the typed way to clear
        /// it, since the int setter cannot store an empty value.
        /// </summary>
        public int ShoppingListKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsShoppingListKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        public void SetShoppingListKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameShoppingListKey
        {
            get
            {
                return "ShoppingListKey";
            }
        }

        /// <summary>
        /// Wraps each child row of "ShoppingEvents - ShoppingEventItems" in order, and an event
        /// with no items gives an empty array. Each item's GetShoppingEventsRow leads back to this
        /// event.
        /// </summary>
        public ShoppingEventItemsRow[] GetShoppingEventItemsRows()
        {
            C1.Data.C1DataRow[] r = this._c1DataRow.GetChildRows("ShoppingEvents - ShoppingEventItems");
            int i;
            int n = r.Length;
            // n is a Length and never negative, so the checked uint conversion always passes and
            // the array matches the child count exactly.
            ShoppingEventItemsRow[] objs = new ShoppingEventItemsRow[((int)(checked((uint)n)))];
            for (i = 0; (i < n); i = (i + 1))
            {
                objs[i] = new ShoppingEventItemsRow(r[i]);
            }
            return objs;
        }

        /// <summary>
        /// Relation string shared by GetShoppingEventItemsRows and
        /// ShoppingEventItemsRow.GetShoppingEventsRow, so both sides must keep the same text.
        /// </summary>
        public static string RelationNameShoppingEvents___ShoppingEventItems
        {
            get
            {
                return "ShoppingEvents - ShoppingEventItems";
            }
        }

        /// <summary>
        /// Same child-wrapping loop over "ShoppingEvents - ShopEvent_EventInfo", returning an empty
        /// array when there are no children.
        /// </summary>
        public ShopEvent_EventInfoRow[] GetShopEvent_EventInfoRows()
        {
            C1.Data.C1DataRow[] r = this._c1DataRow.GetChildRows("ShoppingEvents - ShopEvent_EventInfo");
            int i;
            int n = r.Length;
            ShopEvent_EventInfoRow[] objs = new ShopEvent_EventInfoRow[((int)(checked((uint)n)))];
            for (i = 0; (i < n); i = (i + 1))
            {
                objs[i] = new ShopEvent_EventInfoRow(r[i]);
            }
            return objs;
        }

        public static string RelationNameShoppingEvents___ShopEvent_EventInfo
        {
            get
            {
                return "ShoppingEvents - ShopEvent_EventInfo";
            }
        }

        /// <summary>
        /// Same loop over "ShoppingEvents - ShopEvent_ItemList": one wrapper per child, in the
        /// order returned.
        /// </summary>
        public ShopEvent_ItemListRow[] GetShopEvent_ItemListRows()
        {
            C1.Data.C1DataRow[] r = this._c1DataRow.GetChildRows("ShoppingEvents - ShopEvent_ItemList");
            int i;
            int n = r.Length;
            ShopEvent_ItemListRow[] objs = new ShopEvent_ItemListRow[((int)(checked((uint)n)))];
            for (i = 0; (i < n); i = (i + 1))
            {
                objs[i] = new ShopEvent_ItemListRow(r[i]);
            }
            return objs;
        }

        public static string RelationNameShoppingEvents___ShopEvent_ItemList
        {
            get
            {
                return "ShoppingEvents - ShopEvent_ItemList";
            }
        }

        /// <summary>
        /// Same loop over "ShoppingEvents - ShopEvent_GroceryCosts", giving an empty array when the
        /// event has no cost rows.
        /// </summary>
        public ShopEvent_GroceryCostsRow[] GetShopEvent_GroceryCostsRows()
        {
            C1.Data.C1DataRow[] r = this._c1DataRow.GetChildRows("ShoppingEvents - ShopEvent_GroceryCosts");
            int i;
            int n = r.Length;
            ShopEvent_GroceryCostsRow[] objs = new ShopEvent_GroceryCostsRow[((int)(checked((uint)n)))];
            for (i = 0; (i < n); i = (i + 1))
            {
                objs[i] = new ShopEvent_GroceryCostsRow(r[i]);
            }
            return objs;
        }

        public static string RelationNameShoppingEvents___ShopEvent_GroceryCosts
        {
            get
            {
                return "ShoppingEvents - ShopEvent_GroceryCosts";
            }
        }

        /// <summary>
        /// Here this row is the child: the relation name puts ShopEvent_Shop first, so GetParentRow
        /// returns the ShopEvent_Shop row. A null result is passed on as null.
        /// </summary>
        public ShopEvent_ShopRow GetShopEvent_ShopRow()
        {
            C1.Data.C1DataRow r = this._c1DataRow.GetParentRow("ShopEvent_Shop - ShoppingEvents");
            if ((r == null))
            {
                return null;
            }
            else
            {
                return new ShopEvent_ShopRow(r);
            }
        }
    }

    /// <summary>
    /// Typed view of a ShopEvent_StorLoc row: column 0 is StorageLocationKey and column 1 is
    /// StorageLocationDesc. ShoppingEventItemsRow carries the same key name at its column 5.
    /// </summary>
    public class ShopEvent_StorLocRow {

        private C1.Data.C1DataRow _c1DataRow;

        internal ShopEvent_StorLocRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        /// <summary>
        /// Checked factory for ShopEvent_StorLoc; null or foreign rows yield null.
        /// </summary>
        public static ShopEvent_StorLocRow Obj(C1.Data.C1DataRow r)
        {
            if (((r == null) || (r.CheckFullRowsetName("ds_shopping", "ShopEvent_StorLoc") == false)))
            {
                return null;
            }
            else
            {
                return new ShopEvent_StorLocRow(r);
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
                return "ShopEvent_StorLoc";
            }
        }

        /// <summary>
        /// Column 0, unboxed to int; read it after IsStorageLocationKeyNull returns false.
        /// </summary>
        public int StorageLocationKey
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

        public bool IsStorageLocationKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetStorageLocationKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameStorageLocationKey
        {
            get
            {
                return "StorageLocationKey";
            }
        }

        public string StorageLocationDesc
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

        public bool IsStorageLocationDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetStorageLocationDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameStorageLocationDesc
        {
            get
            {
                return "StorageLocationDesc";
            }
        }
    }

    /// <summary>
    /// Typed view of a ShopEvent_AthleteInfo row, with AthleteKey at ordinal 0 and AthleteName at
    /// ordinal 1.
    /// </summary>
    public class ShopEvent_AthleteInfoRow {

        private C1.Data.C1DataRow _c1DataRow;

        internal ShopEvent_AthleteInfoRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        /// <summary>
        /// Checked factory for the ShopEvent_AthleteInfo rowset, returning null for null or
        /// mismatched rows.
        /// </summary>
        public static ShopEvent_AthleteInfoRow Obj(C1.Data.C1DataRow r)
        {
            if (((r == null) || (r.CheckFullRowsetName("ds_shopping", "ShopEvent_AthleteInfo") == false)))
            {
                return null;
            }
            else
            {
                return new ShopEvent_AthleteInfoRow(r);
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
                return "ShopEvent_AthleteInfo";
            }
        }

        public int AthleteKey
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

        public bool IsAthleteKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetAthleteKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameAthleteKey
        {
            get
            {
                return "AthleteKey";
            }
        }

        /// <summary>
        /// Column 1, read with a reference cast to string: null passes through and other types
        /// throw.
        /// </summary>
        public string AthleteName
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

        public bool IsAthleteNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetAthleteNameNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameAthleteName
        {
            get
            {
                return "AthleteName";
            }
        }
    }

    /// <summary>
    /// Typed view of a ShoppingEventItems row, ordinals 0 to 7: item key, event key, unit price,
    /// sell-by date, bought quantity, storage location key, notes and shopping list vendor key. It
    /// sits between ShoppingEvents above and ShopEvent_ItemListInfo below.
    /// </summary>
    public class ShoppingEventItemsRow {

        private C1.Data.C1DataRow _c1DataRow;

        internal ShoppingEventItemsRow(C1.Data.C1DataRow r)
        {
            this._c1DataRow = r;
        }

        /// <summary>
        /// Checked factory for the ShoppingEventItems rowset, returning null for null or mismatched
        /// rows.
        /// </summary>
        public static ShoppingEventItemsRow Obj(C1.Data.C1DataRow r)
        {
            if (((r == null) || (r.CheckFullRowsetName("ds_shopping", "ShoppingEventItems") == false)))
            {
                return null;
            }
            else
            {
                return new ShoppingEventItemsRow(r);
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
                return "ShoppingEventItems";
            }
        }

        public int ShoppingEventItemKey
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

        public bool IsShoppingEventItemKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetShoppingEventItemKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameShoppingEventItemKey
        {
            get
            {
                return "ShoppingEventItemKey";
            }
        }

        /// <summary>
        /// Column 1 holds the event key. GetShoppingEventsRow finds the parent through the
        /// relation, not through this value.
        /// </summary>
        public int ShoppingEventKey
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

        public bool IsShoppingEventKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetShoppingEventKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameShoppingEventKey
        {
            get
            {
                return "ShoppingEventKey";
            }
        }

        /// <summary>
        /// Column 2, unboxed to decimal. The row must store a boxed decimal, not a double, or the
        /// getter throws.
        /// </summary>
        public decimal UnitPrice
        {
            get
            {
                return ((decimal)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsUnitPriceNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetUnitPriceNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameUnitPrice
        {
            get
            {
                return "UnitPrice";
            }
        }

        /// <summary>
        /// Column 3, unboxed to DateTime; use IsSellByDateNull first when the date may be missing.
        /// </summary>
        public System.DateTime SellByDate
        {
            get
            {
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsSellByDateNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetSellByDateNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameSellByDate
        {
            get
            {
                return "SellByDate";
            }
        }

        /// <summary>
        /// Column 4 is a float and follows the same exact-type unboxing rule as
        /// ShoppingEventsRow.ShoppingDuration.
        /// </summary>
        public float BoughtQty
        {
            get
            {
                return ((float)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsBoughtQtyNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetBoughtQtyNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameBoughtQty
        {
            get
            {
                return "BoughtQty";
            }
        }

        public int StorageLocationKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsStorageLocationKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetStorageLocationKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameStorageLocationKey
        {
            get
            {
                return "StorageLocationKey";
            }
        }

        /// <summary>
        /// Column 6, read with a reference cast to string, so a stored null comes back as null.
        /// </summary>
        public string Notes
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }

        public bool IsNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(6);
        }

        public void SetNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(6);
        }

        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }

        /// <summary>
        /// Column 7, the highest ordinal here. Clear it with SetShoppingListVendorKeyNull, since
        /// the int setter cannot store an empty value.
        /// </summary>
        public int ShoppingListVendorKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }

        public bool IsShoppingListVendorKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(7);
        }

        public void SetShoppingListVendorKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(7);
        }

        public static string FieldNameShoppingListVendorKey
        {
            get
            {
                return "ShoppingListVendorKey";
            }
        }

        /// <summary>
        /// Walks "ShoppingEvents - ShoppingEventItems" up to the owning event, returning null when
        /// the item has no parent row.
        /// </summary>
        public ShoppingEventsRow GetShoppingEventsRow()
        {
            C1.Data.C1DataRow r = this._c1DataRow.GetParentRow("ShoppingEvents - ShoppingEventItems");
            if ((r == null))
            {
                return null;
            }
            else
            {
                return new ShoppingEventsRow(r);
            }
        }

        /// <summary>
        /// Wraps each child of "ShoppingEventItems - ShopEvent_ItemListInfo" in order, giving an
        /// empty array when there are none.
        /// </summary>
        public ShopEvent_ItemListInfoRow[] GetShopEvent_ItemListInfoRows()
        {
            C1.Data.C1DataRow[] r = this._c1DataRow.GetChildRows("ShoppingEventItems - ShopEvent_ItemListInfo");
            int i;
            int n = r.Length;
            ShopEvent_ItemListInfoRow[] objs = new ShopEvent_ItemListInfoRow[((int)(checked((uint)n)))];
            for (i = 0; (i < n); i = (i + 1))
            {
                objs[i] = new ShopEvent_ItemListInfoRow(r[i]);
            }
            return objs;
        }

        /// <summary>
        /// Relation name read by GetShopEvent_ItemListInfoRows, with the parent table before " - "
        /// and the child after.
        /// </summary>
        public static string RelationNameShoppingEventItems___ShopEvent_ItemListInfo
        {
            get
            {
                return "ShoppingEventItems - ShopEvent_ItemListInfo";
            }
        }
    }
}
