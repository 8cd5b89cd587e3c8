/*
 * Wraps one C1DataRow from the ShopEvent_EventInfo rowset of ds_shopping and exposes its four
 * columns as typed properties, read and written by column position 0 to 3. Obj is the checked way
 * in and returns null for a null row or a row from another rowset, while the internal constructor
 * wraps whatever row it is given. Each column has a getter and setter, an Is...Null test, a
 * Set...Null call and a static name string. GetShoppingEventsRow follows a named relation up to
 * the parent row.
 */
using System;
using C1.Data;

namespace obdalia.DataObjects.ds_shopping {
public class ShopEvent_EventInfoRow {
  private C1DataRow _c1DataRow;
  internal ShopEvent_EventInfoRow(C1DataRow theC1DataRow) {
    _c1DataRow = theC1DataRow;
  }

  /// <summary>
  /// Returns null in two different cases: a null row, or a row whose full rowset name is not
  /// ds_shopping / ShopEvent_EventInfo. A null result alone doesn't tell the caller which case
  /// happened.
  /// </summary>
  public static ShopEvent_EventInfoRow Obj(C1DataRow theC1DataRow) {
    ShopEvent_EventInfoRow newObj;
    if (theC1DataRow == null) {
      newObj = null;
    } else if (!theC1DataRow.CheckFullRowsetName("ds_shopping", "ShopEvent_EventInfo")) {
      newObj = null;
    } else {
      newObj = new ShopEvent_EventInfoRow(theC1DataRow);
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
      return "ShopEvent_EventInfo";
    }
  }

  public int ShoppingEventKey {
    get {
      // The cast is an unbox, so the stored object must be exactly a boxed int. A boxed long or
      // decimal would throw InvalidCastException. The position 0 must match the field order of the
      // rowset that FieldNameShoppingEventKey names.
      return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set {
      _c1DataRow.SetFieldValue(0, value);
    }
  }

  public bool IsShoppingEventKeyNull() {
    return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetShoppingEventKeyNull() {
    _c1DataRow.SetFieldValueNull(0);
  }
  public static string FieldNameShoppingEventKey {
    get {
      return "ShoppingEventKey";
    }
  }

  public DateTime ShoppingDate {
    get {
      // Unboxes to DateTime, so any other stored type throws here. Use IsShoppingDateNull to check
      // the column before reading it.
      return ((DateTime)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set {
      _c1DataRow.SetFieldValue(1, value);
    }
  }

  public bool IsShoppingDateNull() {
    return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetShoppingDateNull() {
    _c1DataRow.SetFieldValueNull(1);
  }
  public static string FieldNameShoppingDate {
    get {
      return "ShoppingDate";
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


  /// <summary>
  /// Follows the relation "ShoppingEvents - ShopEvent_EventInfo" to its parent and returns null
  /// when there is none. The parent is wrapped through the internal constructor, so no rowset-name
  /// check is made on it.
  /// </summary>
  public ShoppingEventsRow GetShoppingEventsRow() {
    C1DataRow c1DataRow = _c1DataRow.GetParentRow("ShoppingEvents - ShopEvent_EventInfo");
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
