/*
 * Wraps one row of the ds_shopping ShopEvent_GroceryCosts rowset, with an int key at position 0
 * and a double cost at position 1. It is reached through Obj, which checks the rowset name and
 * otherwise gives null. GetShoppingEventsRow climbs from this row to its parent row in the
 * ShoppingEvents rowset.
 */
using C1.Data;

namespace obdalia.DataObjects.ds_shopping {
public class ShopEvent_GroceryCostsRow {
  private C1DataRow _c1DataRow;
  internal ShopEvent_GroceryCostsRow(C1DataRow theC1DataRow) {
    _c1DataRow = theC1DataRow;
  }

  public static ShopEvent_GroceryCostsRow Obj(C1DataRow theC1DataRow) {
    ShopEvent_GroceryCostsRow newObj;
    if (theC1DataRow == null) {
      newObj = null;
    } else if (!theC1DataRow.CheckFullRowsetName("ds_shopping", "ShopEvent_GroceryCosts")) {
      newObj = null;
    } else {
      newObj = new ShopEvent_GroceryCostsRow(theC1DataRow);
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
      return "ShopEvent_GroceryCosts";
    }
  }

  public int ShoppingEventKey {
    get {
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

  public double Grocery_List_Cost {
    get {
      // Unboxes to double, so a stored float or decimal would throw InvalidCastException instead
      // of being converted.
      return ((double)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set {
      _c1DataRow.SetFieldValue(1, value);
    }
  }

  public bool IsGrocery_List_CostNull() {
    return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetGrocery_List_CostNull() {
    _c1DataRow.SetFieldValueNull(1);
  }
  /// <summary>
  /// This name contains spaces, "Grocery List Cost", while the property uses underscores. Code that
  /// looks the column up by name must use this string, not the property name.
  /// </summary>
  public static string FieldNameGrocery_List_Cost {
    get {
      return "Grocery List Cost";
    }
  }


  /// <summary>
  /// Uses the relation "ShoppingEvents - ShopEvent_GroceryCosts". If no parent row is found, the
  /// method returns null rather than an empty wrapper.
  /// </summary>
  public ShoppingEventsRow GetShoppingEventsRow() {
    C1DataRow c1DataRow = _c1DataRow.GetParentRow("ShoppingEvents - ShopEvent_GroceryCosts");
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
