/*
 * Wraps one row of the ds_vendors VendorShopCommunication rowset: three int keys at positions 0 to
 * 2, a communication string at 3 and a bool active flag at 4. Obj returns a wrapper only for a
 * non-null row whose full rowset name is ds_vendors / VendorShopCommunication. GetVendorShopsRow
 * climbs to the owning VendorShops row, and VendorShopsRow.GetVendorShopCommunicationRows builds
 * these wrappers from the other end.
 */
using C1.Data;

namespace obdalia.DataObjects.ds_vendors {
public class VendorShopCommunicationRow {
  private C1DataRow _c1DataRow;
  internal VendorShopCommunicationRow(C1DataRow theC1DataRow) {
    _c1DataRow = theC1DataRow;
  }

  /// <summary>
  /// A null row and a row from another rowset both give null, so callers can't tell the two cases
  /// apart from the result.
  /// </summary>
  public static VendorShopCommunicationRow Obj(C1DataRow theC1DataRow) {
    VendorShopCommunicationRow newObj;
    if (theC1DataRow == null) {
      newObj = null;
    } else if (!theC1DataRow.CheckFullRowsetName("ds_vendors", "VendorShopCommunication")) {
      newObj = null;
    } else {
      newObj = new VendorShopCommunicationRow(theC1DataRow);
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
      return "VendorShopCommunication";
    }
  }

  public int VendorShopCommunicationKey {
    get {
      return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set {
      _c1DataRow.SetFieldValue(0, value);
    }
  }

  public bool IsVendorShopCommunicationKeyNull() {
    return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetVendorShopCommunicationKeyNull() {
    _c1DataRow.SetFieldValueNull(0);
  }
  public static string FieldNameVendorShopCommunicationKey {
    get {
      return "VendorShopCommunicationKey";
    }
  }

  public int CommunicationTypeKey {
    get {
      // Position 1 holds CommunicationTypeKey and position 2 holds VendorShopKey. Swapping the
      // ordinals would silently read one key as the other, because both unbox as int.
      return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set {
      _c1DataRow.SetFieldValue(1, value);
    }
  }

  public bool IsCommunicationTypeKeyNull() {
    return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetCommunicationTypeKeyNull() {
    _c1DataRow.SetFieldValueNull(1);
  }
  public static string FieldNameCommunicationTypeKey {
    get {
      return "CommunicationTypeKey";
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

  public string Communication {
    get {
      // A string cast passes a null reference through but throws for any other stored type.
      return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
    }
    set {
      _c1DataRow.SetFieldValue(3, value);
    }
  }

  public bool IsCommunicationNull() {
    return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetCommunicationNull() {
    _c1DataRow.SetFieldValueNull(3);
  }
  public static string FieldNameCommunication {
    get {
      return "Communication";
    }
  }

  public bool ActiveFlag {
    get {
      // Unboxes to bool, so a stored 0/1 integer throws InvalidCastException instead of
      // converting.
      return ((bool)(_c1DataRow.GetFieldValueNotNull(4)));
    }
    set {
      _c1DataRow.SetFieldValue(4, value);
    }
  }

  public bool IsActiveFlagNull() {
    return _c1DataRow.IsFieldValueNull(4);
  }

  public void SetActiveFlagNull() {
    _c1DataRow.SetFieldValueNull(4);
  }
  public static string FieldNameActiveFlag {
    get {
      return "ActiveFlag";
    }
  }


  /// <summary>
  /// Follows "VendorShops - VendorShopCommunication", the same relation string that VendorShopsRow
  /// uses for its child lookup. It returns null when there is no parent row.
  /// </summary>
  public VendorShopsRow GetVendorShopsRow() {
    C1DataRow c1DataRow = _c1DataRow.GetParentRow("VendorShops - VendorShopCommunication");
    VendorShopsRow parentRow;
    if (c1DataRow == null) {
      parentRow = null;
    }
    else {
      parentRow = new VendorShopsRow(c1DataRow);
    }
    return parentRow;
  }
}
}
