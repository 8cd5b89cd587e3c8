/*
 * Wraps one row of the ds_shopping ShopEvent_Shop rowset, with five columns at positions 0 to 4.
 * It is the shown parent side of two relations. GetShoppingEventsRows and
 * GetShopEvent_ShopListRows turn the child C1DataRows into typed wrappers. The RelationName
 * properties expose the exact strings these calls pass, and ShopEvent_ShopListRow reuses one of
 * those strings to navigate back up.
 */
using C1.Data;

namespace obdalia.DataObjects.ds_shopping {
public class ShopEvent_ShopRow {
  private C1DataRow _c1DataRow;
  internal ShopEvent_ShopRow(C1DataRow theC1DataRow) {
    _c1DataRow = theC1DataRow;
  }

  public static ShopEvent_ShopRow Obj(C1DataRow theC1DataRow) {
    ShopEvent_ShopRow newObj;
    if (theC1DataRow == null) {
      newObj = null;
    } else if (!theC1DataRow.CheckFullRowsetName("ds_shopping", "ShopEvent_Shop")) {
      newObj = null;
    } else {
      newObj = new ShopEvent_ShopRow(theC1DataRow);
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
      return "ShopEvent_Shop";
    }
  }

  public int VendorShopKey {
    get {
      // Unboxes to int, so a different boxed numeric type throws InvalidCastException.
      return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set {
      _c1DataRow.SetFieldValue(0, value);
    }
  }

  public bool IsVendorShopKeyNull() {
    return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetVendorShopKeyNull() {
    _c1DataRow.SetFieldValueNull(0);
  }
  public static string FieldNameVendorShopKey {
    get {
      return "VendorShopKey";
    }
  }

  public int VendorKey {
    get {
      return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set {
      _c1DataRow.SetFieldValue(1, value);
    }
  }

  public bool IsVendorKeyNull() {
    return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetVendorKeyNull() {
    _c1DataRow.SetFieldValueNull(1);
  }
  public static string FieldNameVendorKey {
    get {
      return "VendorKey";
    }
  }

  public string VendorName {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set {
      _c1DataRow.SetFieldValue(2, value);
    }
  }

  public bool IsVendorNameNull() {
    return _c1DataRow.IsFieldValueNull(2);
  }

  public void SetVendorNameNull() {
    _c1DataRow.SetFieldValueNull(2);
  }
  public static string FieldNameVendorName {
    get {
      return "VendorName";
    }
  }

  public string VendorShopName {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
    }
    set {
      _c1DataRow.SetFieldValue(3, value);
    }
  }

  public bool IsVendorShopNameNull() {
    return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetVendorShopNameNull() {
    _c1DataRow.SetFieldValueNull(3);
  }
  public static string FieldNameVendorShopName {
    get {
      return "VendorShopName";
    }
  }

  public string Shop_Name {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
    }
    set {
      _c1DataRow.SetFieldValue(4, value);
    }
  }

  public bool IsShop_NameNull() {
    return _c1DataRow.IsFieldValueNull(4);
  }

  public void SetShop_NameNull() {
    _c1DataRow.SetFieldValueNull(4);
  }
  public static string FieldNameShop_Name {
    get {
      // The column name "Shop Name" contains a space; the property uses an underscore.
      return "Shop Name";
    }
  }


  /// <summary>
  /// Builds one ShoppingEventsRow per child row, in the order GetChildRows returns them. No
  /// children give an empty array, not null. Each wrapper skips Obj's rowset check.
  /// </summary>
  public ShoppingEventsRow[] GetShoppingEventsRows() {
    C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ShopEvent_Shop - ShoppingEvents");
    int count = c1DataRows.Length;
    // Length is never negative, so the checked cast to uint can't overflow here; the array size
    // always equals the child count.
    ShoppingEventsRow[] result = new ShoppingEventsRow[checked((uint)count)];
    for (int i = 0; i < count; i++) {
      result[i] = new ShoppingEventsRow(c1DataRows[i]);
    }
    return result;
  }
  public static string RelationNameShopEvent_Shop___ShoppingEvents {
    get {
      return "ShopEvent_Shop - ShoppingEvents";
    }
  }

  /// <summary>
  /// Uses the same pattern as GetShoppingEventsRows, over the relation "ShopEvent_Shop -
  /// ShopEvent_ShopList". For example, a shop row with two child list rows returns a two-element
  /// array with the same order.
  /// </summary>
  public ShopEvent_ShopListRow[] GetShopEvent_ShopListRows() {
    C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ShopEvent_Shop - ShopEvent_ShopList");
    int count = c1DataRows.Length;
    ShopEvent_ShopListRow[] result = new ShopEvent_ShopListRow[checked((uint)count)];
    for (int i = 0; i < count; i++) {
      result[i] = new ShopEvent_ShopListRow(c1DataRows[i]);
    }
    return result;
  }
  public static string RelationNameShopEvent_Shop___ShopEvent_ShopList {
    get {
      return "ShopEvent_Shop - ShopEvent_ShopList";
    }
  }
}
}
