/*
 * Wraps one C1DataRow of the Supl_ItemCost table view in ds_supplements. It maps five columns to
 * typed properties by ordinal, each with a null test, a null setter and a static name string. Its
 * only navigation is GetShoppingItemsRow, which climbs the relation that
 * ShoppingItemsRow.GetSupl_ItemCostRows descends, so cost and item wrappers can be reached from
 * each other. Obj checks dataset and table names before wrapping.
 */
namespace seldebex.DataObjects.ds_supplements {
    public class Supl_ItemCostRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal Supl_ItemCostRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static Supl_ItemCostRow Obj(C1.Data.C1DataRow row) {
            // Returns null for a null row or one outside ds_supplements/Supl_ItemCost.
            return (object)row == null || !row.CheckFullRowsetName("ds_supplements", "Supl_ItemCost") ? null : new Supl_ItemCostRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "Supl_ItemCost";
            }
        }
        /// <summary>
        /// SupplementKey sits at ordinal 0 here but at ordinal 2 in ShoppingItemsRow. Each
        /// wrapper's indexes follow its own view's column order.
        /// </summary>
        public int SupplementKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, (object)value);
            }
        }
        public bool IsSupplementKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetSupplementKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameSupplementKey {
            get {
                return "SupplementKey";
            }
        }
        public int ShoppingItemKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, (object)value);
            }
        }
        public bool IsShoppingItemKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetShoppingItemKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameShoppingItemKey {
            get {
                return "ShoppingItemKey";
            }
        }
        public float Supplement_Cost {
            get {
                // Unboxed to float, so the boxed value must be a Single. A boxed double cost such
                // as 3.5 throws InvalidCastException.
                return (float)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, (object)value);
            }
        }
        public bool IsSupplement_CostNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetSupplement_CostNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameSupplement_Cost {
            get {
                // The column name holds a space where the property name has an underscore, so
                // name-based lookups must use this string. A name built from the property,
                // Supplement_Cost, would miss the column.
                return "Supplement Cost";
            }
        }
        /// <summary>
        /// Ordinal 3, cast to float the same way as the cost at ordinal 2.
        /// </summary>
        public float ContainerServings {
            get {
                return (float)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, (object)value);
            }
        }
        public bool IsContainerServingsNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetContainerServingsNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameContainerServings {
            get {
                return "ContainerServings";
            }
        }
        public string ContainerDesc {
            get {
                return (string)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, (object)value);
            }
        }
        public bool IsContainerDescNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetContainerDescNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameContainerDesc {
            get {
                return "ContainerDesc";
            }
        }
        /// <summary>
        /// Returns null when the cost row has no parent shopping item; otherwise returns a new
        /// wrapper around the parent row.
        /// </summary>
        public ShoppingItemsRow GetShoppingItemsRow() {
            C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ShoppingItems - Supl_ItemCost");
            ShoppingItemsRow result;
            if ((object)parentRow == null) {
                result = null;
            }
            else {
                result = new ShoppingItemsRow(parentRow);
            }
            return result;
        }
    }
}
