/*
 * Wraps one row of the ds_vendors VendorShops rowset, with nine columns at positions 0 to 8,
 * covering keys, a shop name, an active flag, address lines, postal code, city and a state key.
 * Obj checks the rowset name before wrapping. The row links both ways:
 * GetVendorShopCommunicationRows turns child rows into typed wrappers, and GetVendorsRow climbs to
 * the parent in Vendors. All reads and writes go to the single wrapped C1DataRow held in
 * _c1DataRow.
 */
using C1.Data;

namespace obdalia.DataObjects.ds_vendors {
public class VendorShopsRow {
  private C1DataRow _c1DataRow;
  internal VendorShopsRow(C1DataRow theC1DataRow) {
    _c1DataRow = theC1DataRow;
  }

  public static VendorShopsRow Obj(C1DataRow theC1DataRow) {
    VendorShopsRow newObj;
    if (theC1DataRow == null) {
      newObj = null;
    } else if (!theC1DataRow.CheckFullRowsetName("ds_vendors", "VendorShops")) {
      newObj = null;
    } else {
      newObj = new VendorShopsRow(theC1DataRow);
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
      return "VendorShops";
    }
  }

  public int VendorShopKey {
    get {
      // Unboxes to int, so only an exact boxed int can be read from position 0.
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

  public string VendorShopName {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set {
      _c1DataRow.SetFieldValue(2, value);
    }
  }

  public bool IsVendorShopNameNull() {
    return _c1DataRow.IsFieldValueNull(2);
  }

  public void SetVendorShopNameNull() {
    _c1DataRow.SetFieldValueNull(2);
  }
  public static string FieldNameVendorShopName {
    get {
      return "VendorShopName";
    }
  }

  public bool ActiveFlag {
    get {
      // Unboxes to bool. Check IsActiveFlagNull before reading when the column may be empty.
      return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
    }
    set {
      _c1DataRow.SetFieldValue(3, value);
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

  public string Address1 {
    get {
      // Address1 and Address2 are separate string columns at positions 4 and 5. Nulling one with
      // its Set...Null method leaves the other as it is.
      return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
    }
    set {
      _c1DataRow.SetFieldValue(4, value);
    }
  }

  public bool IsAddress1Null() {
    return _c1DataRow.IsFieldValueNull(4);
  }

  public void SetAddress1Null() {
    _c1DataRow.SetFieldValueNull(4);
  }
  public static string FieldNameAddress1 {
    get {
      return "Address1";
    }
  }

  public string Address2 {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
    }
    set {
      _c1DataRow.SetFieldValue(5, value);
    }
  }

  public bool IsAddress2Null() {
    return _c1DataRow.IsFieldValueNull(5);
  }

  public void SetAddress2Null() {
    _c1DataRow.SetFieldValueNull(5);
  }
  public static string FieldNameAddress2 {
    get {
      return "Address2";
    }
  }

  public string Postal {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
    }
    set {
      _c1DataRow.SetFieldValue(6, value);
    }
  }

  public bool IsPostalNull() {
    return _c1DataRow.IsFieldValueNull(6);
  }

  public void SetPostalNull() {
    _c1DataRow.SetFieldValueNull(6);
  }
  public static string FieldNamePostal {
    get {
      return "Postal";
    }
  }

  public string City {
    get {
      return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
    }
    set {
      _c1DataRow.SetFieldValue(7, value);
    }
  }

  public bool IsCityNull() {
    return _c1DataRow.IsFieldValueNull(7);
  }

  public void SetCityNull() {
    _c1DataRow.SetFieldValueNull(7);
  }
  public static string FieldNameCity {
    get {
      return "City";
    }
  }

  public int StateKey {
    get {
      // StateKey at position 8 is the last column. Its int cast requires an exact boxed int.
      return ((int)(_c1DataRow.GetFieldValueNotNull(8)));
    }
    set {
      _c1DataRow.SetFieldValue(8, value);
    }
  }

  public bool IsStateKeyNull() {
    return _c1DataRow.IsFieldValueNull(8);
  }

  public void SetStateKeyNull() {
    _c1DataRow.SetFieldValueNull(8);
  }
  public static string FieldNameStateKey {
    get {
      return "StateKey";
    }
  }


  /// <summary>
  /// Wraps each child row from "VendorShops - VendorShopCommunication" in order, without a rowset
  /// check. Zero children give an empty array.
  /// </summary>
  public VendorShopCommunicationRow[] GetVendorShopCommunicationRows() {
    C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("VendorShops - VendorShopCommunication");
    int count = c1DataRows.Length;
    // The checked cast can't overflow, since Length is never negative; for example, three children
    // give an array of length three.
    VendorShopCommunicationRow[] result = new VendorShopCommunicationRow[checked((uint)count)];
    for (int i = 0; i < count; i++) {
      result[i] = new VendorShopCommunicationRow(c1DataRows[i]);
    }
    return result;
  }
  public static string RelationNameVendorShops___VendorShopCommunication {
    get {
      return "VendorShops - VendorShopCommunication";
    }
  }

  /// <summary>
  /// Climbs "Vendors - VendorShops" to the vendor row and returns null when the shop row has no
  /// parent.
  /// </summary>
  public VendorsRow GetVendorsRow() {
    C1DataRow c1DataRow = _c1DataRow.GetParentRow("Vendors - VendorShops");
    VendorsRow parentRow;
    if (c1DataRow == null) {
      parentRow = null;
    }
    else {
      parentRow = new VendorsRow(c1DataRow);
    }
    return parentRow;
  }
}
}
