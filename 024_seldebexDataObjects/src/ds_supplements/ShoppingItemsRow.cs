/*
 * Wraps one C1DataRow of the ShoppingItems table view in the ds_supplements dataset. It exposes
 * ten columns through typed properties read and written by fixed ordinals 0 to 9. Each column also
 * has a null test, a null setter and a static string holding its name. Obj is the validating entry
 * point for code outside the assembly. GetSupplementsRow climbs to the owning supplement row, and
 * GetSupl_ItemCostRows descends to the item cost rows, whose GetShoppingItemsRow walks back over
 * the same relation.
 */
namespace seldebex.DataObjects.ds_supplements {
    public class ShoppingItemsRow {
        /// <summary>
        /// The class's only state; every accessor forwards to it, so edits go straight into the
        /// underlying C1 row.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// Internal: outside callers use Obj, while Supl_ItemCostRow.GetShoppingItemsRow builds
        /// wrappers directly from a related row.
        /// </summary>
        internal ShoppingItemsRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static ShoppingItemsRow Obj(C1.Data.C1DataRow row) {
            // Does a reference null test through the object cast, then a rowset check. A row from
            // ds_supplements/Supl_ItemCost, for example, returns null instead of a
            // ShoppingItemsRow.
            return (object)row == null || !row.CheckFullRowsetName("ds_supplements", "ShoppingItems") ? null : new ShoppingItemsRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "ShoppingItems";
            }
        }
        /// <summary>
        /// Ordinals 0 to 9 in this class must follow the ShoppingItems view's column order; a
        /// shifted index reads a neighbouring column and usually fails the cast.
        /// </summary>
        public int ShoppingItemKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, (object)value);
            }
        }
        public bool IsShoppingItemKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetShoppingItemKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameShoppingItemKey {
            get {
                return "ShoppingItemKey";
            }
        }
        /// <summary>
        /// IngredientKey and SupplementKey are separate int columns at ordinals 1 and 2. Each
        /// unboxes straight to int, so test the matching null method first where the column may be
        /// empty.
        /// </summary>
        public int IngredientKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, (object)value);
            }
        }
        public bool IsIngredientKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetIngredientKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameIngredientKey {
            get {
                return "IngredientKey";
            }
        }
        public int SupplementKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, (object)value);
            }
        }
        public bool IsSupplementKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetSupplementKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameSupplementKey {
            get {
                return "SupplementKey";
            }
        }
        public bool ActiveFlag {
            get {
                return (bool)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, (object)value);
            }
        }
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        /// <summary>
        /// Read by ordinal 4. The column name is exactly DfltStorageLocationKey, so use
        /// FieldNameDfltStorageLocationKey rather than retyping it.
        /// </summary>
        public int DfltStorageLocationKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, (object)value);
            }
        }
        public bool IsDfltStorageLocationKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetDfltStorageLocationKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameDfltStorageLocationKey {
            get {
                return "DfltStorageLocationKey";
            }
        }
        public int ContainerKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, (object)value);
            }
        }
        public bool IsContainerKeyNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetContainerKeyNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameContainerKey {
            get {
                return "ContainerKey";
            }
        }
        /// <summary>
        /// Unboxed to float, so the stored value must be a boxed Single. A boxed double such as
        /// 12.0 throws InvalidCastException, while 12.0f reads fine.
        /// </summary>
        public float ContainerServings {
            get {
                return (float)_c1DataRow.GetFieldValueNotNull(6);
            }
            // The setter boxes the value as Single, which keeps the getter's cast valid for values
            // written through it.
            set {
                _c1DataRow.SetFieldValue(6, (object)value);
            }
        }
        public bool IsContainerServingsNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetContainerServingsNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
        public static string FieldNameContainerServings {
            get {
                return "ContainerServings";
            }
        }
        public string Notes {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(7);
            }
            set {
                _c1DataRow.SetFieldValue(7, (object)value);
            }
        }
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        public string ShoppingItemName {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(8);
            }
            set {
                _c1DataRow.SetFieldValue(8, (object)value);
            }
        }
        public bool IsShoppingItemNameNull() {
            return _c1DataRow.IsFieldValueNull(8);
        }
        public void SetShoppingItemNameNull() {
            _c1DataRow.SetFieldValueNull(8);
        }
        public static string FieldNameShoppingItemName {
            get {
                return "ShoppingItemName";
            }
        }
        /// <summary>
        /// Kept as a string at ordinal 9. No numeric conversion happens here, so a code such as
        /// 0012 keeps its leading zeros.
        /// </summary>
        public string BarCode {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(9);
            }
            set {
                _c1DataRow.SetFieldValue(9, (object)value);
            }
        }
        public bool IsBarCodeNull() {
            return _c1DataRow.IsFieldValueNull(9);
        }
        public void SetBarCodeNull() {
            _c1DataRow.SetFieldValueNull(9);
        }
        public static string FieldNameBarCode {
            get {
                return "BarCode";
            }
        }
        /// <summary>
        /// Climbs the Supplements - ShoppingItems relation and returns null when the item has no
        /// parent supplement row.
        /// </summary>
        public SupplementsRow GetSupplementsRow() {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Supplements - ShoppingItems");
            SupplementsRow result;
            if ((object)parentRow == null) {
                result = null;
            }
            else {
                result = new SupplementsRow(parentRow);
            }
            return result;
        }
        /// <summary>
        /// One new Supl_ItemCostRow per related row; zero cost rows give an empty array, never
        /// null.
        /// </summary>
        public Supl_ItemCostRow[] GetSupl_ItemCostRows() {
            C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ShoppingItems - Supl_ItemCost");
            int count = childRows.Length;
            checked {
                Supl_ItemCostRow[] result = new Supl_ItemCostRow[count];
                for (int i = 0; i < count; i++) {
                    result[i] = new Supl_ItemCostRow(childRows[i]);
                }
                return result;
            }
        }
        /// <summary>
        /// Supl_ItemCostRow.GetShoppingItemsRow climbs back with this same literal; rename both
        /// together.
        /// </summary>
        public static string RelationNameShoppingItems___Supl_ItemCost {
            get {
                return "ShoppingItems - Supl_ItemCost";
            }
        }
    }
}
