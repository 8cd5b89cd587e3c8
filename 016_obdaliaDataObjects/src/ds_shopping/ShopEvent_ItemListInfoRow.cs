/*
 * Wraps one row of the ds_shopping ShopEvent_ItemListInfo rowset: an int key at position 0 and an
 * item string at position 1. Obj checks the rowset name before wrapping. Unlike the other
 * ShopEvent rows shown, this one links upward to a ShoppingEventItems parent rather than to
 * ShoppingEvents.
 */
using C1.Data;

namespace obdalia.DataObjects.ds_shopping {
public class ShopEvent_ItemListInfoRow {
  private C1DataRow _c1DataRow;
  internal ShopEvent_ItemListInfoRow(C1DataRow theC1DataRow) {
    _c1DataRow = theC1DataRow;
  }

  public static ShopEvent_ItemListInfoRow Obj(C1DataRow theC1DataRow) {
    ShopEvent_ItemListInfoRow newObj;
    if (theC1DataRow == null) {
      newObj = null;
    } else if (!theC1DataRow.CheckFullRowsetName("ds_shopping", "ShopEvent_ItemListInfo")) {
      newObj = null;
    } else {
      newObj = new ShopEvent_ItemListInfoRow(theC1DataRow);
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
      return "ShopEvent_ItemListInfo";
    }
  }

  public int ShoppingEventItemKey {
    get {
      // Unboxes to int, so the column must hold exactly a boxed int; any other numeric type
      // throws.
      return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set {
      _c1DataRow.SetFieldValue(0, value);
    }
  }

  public bool IsShoppingEventItemKeyNull() {
    return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetShoppingEventItemKeyNull() {
    _c1DataRow.SetFieldValueNull(0);
  }
  public static string FieldNameShoppingEventItemKey {
    get {
      return "ShoppingEventItemKey";
    }
  }

  public string Item {
    get {
      // A string cast accepts a null reference without throwing, but it throws for any non-string
      // object.
      return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set {
      _c1DataRow.SetFieldValue(1, value);
    }
  }

  public bool IsItemNull() {
    return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetItemNull() {
    _c1DataRow.SetFieldValueNull(1);
  }
  public static string FieldNameItem {
    get {
      return "Item";
    }
  }


  /// <summary>
  /// Climbs the relation "ShoppingEventItems - ShopEvent_ItemListInfo". It returns null when the
  /// row has no parent, so callers must test the result before using it.
  /// </summary>
  public ShoppingEventItemsRow GetShoppingEventItemsRow() {
    C1DataRow c1DataRow = _c1DataRow.GetParentRow("ShoppingEventItems - ShopEvent_ItemListInfo");
    ShoppingEventItemsRow parentRow;
    if (c1DataRow == null) {
      parentRow = null;
    }
    else {
      parentRow = new ShoppingEventItemsRow(c1DataRow);
    }
    return parentRow;
  }
}
}
