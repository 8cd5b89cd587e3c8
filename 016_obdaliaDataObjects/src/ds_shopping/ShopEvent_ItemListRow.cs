/*
 * Wraps one row of the ds_shopping ShopEvent_ItemList rowset, which has thirteen columns read and
 * written by fixed positions 0 to 12. The row carries several keys (ShoppingListVendorKey,
 * ShoppingEventKey, VendorShopKey, ShoppingListItemKey, ShoppingListKey) next to descriptive item
 * text and a double serving size. Obj returns null unless the row belongs to this rowset.
 * GetShoppingEventsRow leads to the parent in ShoppingEvents. Every accessor goes straight to the
 * wrapped C1DataRow, so reads always see its current values.
 */
using C1.Data;

namespace obdalia.DataObjects.ds_shopping {
public class ShopEvent_ItemListRow {
  private C1DataRow _c1DataRow;
  internal ShopEvent_ItemListRow(C1DataRow theC1DataRow) {
    _c1DataRow = theC1DataRow;
  }

  public static ShopEvent_ItemListRow Obj(C1DataRow theC1DataRow) {
    ShopEvent_ItemListRow newObj;
    if (theC1DataRow == null) {
      newObj = null;
    } else if (!theC1DataRow.CheckFullRowsetName("ds_shopping", "ShopEvent_ItemList")) {
      newObj = null;
    } else {
      newObj = new ShopEvent_ItemListRow(theC1DataRow);
    }
    return newObj;
  }

  public C1DataRow Row {
    get {
      return _c1DataRow;
    }
  }


  public static string TableViewName {
    get {
      return "ShopEvent_ItemList";
    }
  }

  public int ShoppingListVendorKey {
    get {
      // Position 0 is the first of the five int key columns. Their positions are 0, 1, 2, 11 and
      // 12, so the keys aren't contiguous; check the position before adding or moving a column.
      return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set {
      _c1DataRow.SetFieldValue(0, value);
    }
  }

  public bool IsShoppingListVendorKeyNull() {
    return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetShoppingListVendorKeyNull() {
    _c1DataRow.SetFieldValueNull(0);
  }
  public static string FieldNameShoppingListVendorKey {
    get {
      return "ShoppingListVendorKey";
    }
  }

  public int ShoppingEventKey {
    get {
      return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set {
      _c1DataRow.SetFieldValue(1, value);
    }
  }

  public bool IsShoppingEventKeyNull() {
    return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetShoppingEventKeyNull() {
    _c1DataRow.SetFieldValueNull(1);
  }
  public static string FieldNameShoppingEventKey {
    get {
      return "ShoppingEventKey";
    }
  }

  public int VendorShopKey {
    get {
      return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set {
      _c1DataRow.SetFieldValue(2, value);
    }
  }

  public bool IsVendorShopKeyNull() {
    return _c1DataRow.IsFieldValueNull(2);
  }

  public void SetVendorShopKeyNull() {
    _c1DataRow.SetFieldValueNull(2);
  }
  public static string FieldNameVendorShopKey {
    get {
      return "VendorShopKey";
    }
  }

  public string Item {
    get {
      // Item at position 3 and Item_Name at position 5 are separate columns. Setting one doesn't
      // change the other.
      return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
    }
    set {
      _c1DataRow.SetFieldValue(3, value);
    }
  }

  public bool IsItemNull() {
    return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetItemNull() {
    _c1DataRow.SetFieldValueNull(3);
  }
  public static string FieldNameItem {
    get {
      return "Item";
    }
  }

  public string Conservation {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
    }
    set {
      _c1DataRow.SetFieldValue(4, value);
    }
  }

  public bool IsConservationNull() {
    return _c1DataRow.IsFieldValueNull(4);
  }

  public void SetConservationNull() {
    _c1DataRow.SetFieldValueNull(4);
  }
  public static string FieldNameConservation {
    get {
      return "Conservation";
    }
  }

  public string Item_Name {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
    }
    set {
      _c1DataRow.SetFieldValue(5, value);
    }
  }

  public bool IsItem_NameNull() {
    return _c1DataRow.IsFieldValueNull(5);
  }

  public void SetItem_NameNull() {
    _c1DataRow.SetFieldValueNull(5);
  }
  /// <summary>
  /// The stored column name is "Item Name", with a space. The underscore exists only in the
  /// property name.
  /// </summary>
  public static string FieldNameItem_Name {
    get {
      return "Item Name";
    }
  }

  public string Manufacturer {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
    }
    set {
      _c1DataRow.SetFieldValue(6, value);
    }
  }

  public bool IsManufacturerNull() {
    return _c1DataRow.IsFieldValueNull(6);
  }

  public void SetManufacturerNull() {
    _c1DataRow.SetFieldValueNull(6);
  }
  public static string FieldNameManufacturer {
    get {
      return "Manufacturer";
    }
  }

  public string Container {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
    }
    set {
      _c1DataRow.SetFieldValue(7, value);
    }
  }

  public bool IsContainerNull() {
    return _c1DataRow.IsFieldValueNull(7);
  }

  public void SetContainerNull() {
    _c1DataRow.SetFieldValueNull(7);
  }
  public static string FieldNameContainer {
    get {
      return "Container";
    }
  }

  public double ServingSize {
    get {
      // Unboxes to double, so an int or decimal stored in this column throws InvalidCastException
      // rather than widening.
      return ((double)(_c1DataRow.GetFieldValueNotNull(8)));
    }
    set {
      _c1DataRow.SetFieldValue(8, value);
    }
  }

  public bool IsServingSizeNull() {
    return _c1DataRow.IsFieldValueNull(8);
  }

  public void SetServingSizeNull() {
    _c1DataRow.SetFieldValueNull(8);
  }
  public static string FieldNameServingSize {
    get {
      return "ServingSize";
    }
  }

  public string Contents {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(9)));
    }
    set {
      _c1DataRow.SetFieldValue(9, value);
    }
  }

  public bool IsContentsNull() {
    return _c1DataRow.IsFieldValueNull(9);
  }

  public void SetContentsNull() {
    _c1DataRow.SetFieldValueNull(9);
  }
  public static string FieldNameContents {
    get {
      return "Contents";
    }
  }

  public string UOM {
    get {
      // Position 10 is the last string column. The two int keys that follow, at positions 11 and
      // 12, sit after all the text columns.
      return ((string)(_c1DataRow.GetFieldValueNotNull(10)));
    }
    set {
      _c1DataRow.SetFieldValue(10, value);
    }
  }

  public bool IsUOMNull() {
    return _c1DataRow.IsFieldValueNull(10);
  }

  public void SetUOMNull() {
    _c1DataRow.SetFieldValueNull(10);
  }
  public static string FieldNameUOM {
    get {
      return "UOM";
    }
  }

  public int ShoppingListItemKey {
    get {
      // Position 11 is an int key placed after the descriptive columns. Its ordinal must stay in
      // step with the rowset's field order.
      return ((int)(_c1DataRow.GetFieldValueNotNull(11)));
    }
    set {
      _c1DataRow.SetFieldValue(11, value);
    }
  }

  public bool IsShoppingListItemKeyNull() {
    return _c1DataRow.IsFieldValueNull(11);
  }

  public void SetShoppingListItemKeyNull() {
    _c1DataRow.SetFieldValueNull(11);
  }
  public static string FieldNameShoppingListItemKey {
    get {
      return "ShoppingListItemKey";
    }
  }

  public int ShoppingListKey {
    get {
      // ShoppingListKey also appears at position 0 of ShopEvent_ShopListRow. There it is the first
      // column, so the same field name maps to different positions in the two rowsets.
      return ((int)(_c1DataRow.GetFieldValueNotNull(12)));
    }
    set {
      _c1DataRow.SetFieldValue(12, value);
    }
  }

  public bool IsShoppingListKeyNull() {
    return _c1DataRow.IsFieldValueNull(12);
  }

  public void SetShoppingListKeyNull() {
    _c1DataRow.SetFieldValueNull(12);
  }
  public static string FieldNameShoppingListKey {
    get {
      return "ShoppingListKey";
    }
  }


  /// <summary>
  /// Follows "ShoppingEvents - ShopEvent_ItemList" upward. It yields null when no parent row
  /// exists, and builds the wrapper without a rowset check.
  /// </summary>
  public ShoppingEventsRow GetShoppingEventsRow() {
    C1DataRow c1DataRow = _c1DataRow.GetParentRow("ShoppingEvents - ShopEvent_ItemList");
    ShoppingEventsRow parentRow;
    if (c1DataRow == null) {
      parentRow = null;
    }
    else {
      parentRow = new ShoppingEventsRow(c1DataRow);
    }
    return parentRow;
  }
}
}
