/*
 * Wraps one row of the ds_shopping ShopEvent_ShopList rowset: two int keys at positions 0 and 1
 * and a list name at position 2. Obj checks the rowset name. GetShopEvent_ShopRow navigates up to
 * the owning ShopEvent_Shop row, and ShopEvent_ShopRow.GetShopEvent_ShopListRows walks the same
 * relation downward.
 */
using C1.Data;

namespace obdalia.DataObjects.ds_shopping {
public class ShopEvent_ShopListRow {
  private C1DataRow _c1DataRow;
  internal ShopEvent_ShopListRow(C1DataRow theC1DataRow) {
    _c1DataRow = theC1DataRow;
  }

  public static ShopEvent_ShopListRow Obj(C1DataRow theC1DataRow) {
    ShopEvent_ShopListRow newObj;
    if (theC1DataRow == null) {
      newObj = null;
    } else if (!theC1DataRow.CheckFullRowsetName("ds_shopping", "ShopEvent_ShopList")) {
      newObj = null;
    } else {
      newObj = new ShopEvent_ShopListRow(theC1DataRow);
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
      return "ShopEvent_ShopList";
    }
  }

  public int ShoppingListKey {
    get {
      // Unboxes to int, so the column must hold exactly a boxed int.
      return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set {
      _c1DataRow.SetFieldValue(0, value);
    }
  }

  public bool IsShoppingListKeyNull() {
    return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetShoppingListKeyNull() {
    _c1DataRow.SetFieldValueNull(0);
  }
  public static string FieldNameShoppingListKey {
    get {
      return "ShoppingListKey";
    }
  }

  public int VendorShopKey {
    get {
      // VendorShopKey is position 1 here but position 0 in ShopEvent_ShopRow. Code that copies it
      // between the two must use the properties, not a shared ordinal.
      return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set {
      _c1DataRow.SetFieldValue(1, value);
    }
  }

  public bool IsVendorShopKeyNull() {
    return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetVendorShopKeyNull() {
    _c1DataRow.SetFieldValueNull(1);
  }
  public static string FieldNameVendorShopKey {
    get {
      return "VendorShopKey";
    }
  }

  public string ListName {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set {
      _c1DataRow.SetFieldValue(2, value);
    }
  }

  public bool IsListNameNull() {
    return _c1DataRow.IsFieldValueNull(2);
  }

  public void SetListNameNull() {
    _c1DataRow.SetFieldValueNull(2);
  }
  public static string FieldNameListName {
    get {
      return "ListName";
    }
  }


  /// <summary>
  /// Uses the relation string "ShopEvent_Shop - ShopEvent_ShopList", which ShopEvent_ShopRow uses
  /// for its child lookup. Renaming it in one place breaks navigation in one direction only. A
  /// missing parent gives null.
  /// </summary>
  public ShopEvent_ShopRow GetShopEvent_ShopRow() {
    C1DataRow c1DataRow = _c1DataRow.GetParentRow("ShopEvent_Shop - ShopEvent_ShopList");
    ShopEvent_ShopRow parentRow;
    if (c1DataRow == null) {
      parentRow = null;
    }
    else {
      parentRow = new ShopEvent_ShopRow(c1DataRow);
    }
    return parentRow;
  }
}
}
