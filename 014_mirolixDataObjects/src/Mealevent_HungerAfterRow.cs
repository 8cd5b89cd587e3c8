using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the Mealevent_HungerAfter rowset.
///</summary>
public class Mealevent_HungerAfterRow {
/// <summary>
/// The wrapped row; the Before and hungerlevels wrappers use the same layout and ordinals.
/// </summary>
C1DataRow _c1DataRow;

    internal Mealevent_HungerAfterRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new Mealevent_HungerAfterRow given a C1DataRow object.
    ///</summary>
    public static Mealevent_HungerAfterRow Obj(C1DataRow row) {
        // Yields null for a null row or a row whose rowset name differs, so a row from a related
        // rowset is never wrapped here.
        return row == null || !row.CheckFullRowsetName("", "Mealevent_HungerAfter")? null : new Mealevent_HungerAfterRow(row);
    }
    ///<summary>
    ///returns the C1DataRow column object.
    ///</summary>
    public C1DataRow Row {
        get {
            return _c1DataRow;
        }
    }
    ///<summary>
    ///the name of the dataset this typed row object represents.
    ///</summary>
    public static string TableName {
        get {
            return "Mealevent_HungerAfter";
        }
    }
    ///<summary>
    ///The value for the HungerLevelKey field
    ///</summary>
    public int HungerLevelKey {
        get {
            // Test IsHungerLevelKeyNull first when the key can be missing, since the cast expects
            // a value.
            return (int)_c1DataRow.GetFieldValueNotNull(0);
        }
        set {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
    ///<summary>
    ///indicates whether or not HungerLevelKey is null. 
    ///</summary>
    public bool IsHungerLevelKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
    }
    ///<summary>
    ///sets HungerLevelKey to null. 
    ///</summary>
    public void SetHungerLevelKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
    }
    ///<summary>
    ///accesses the HungerLevelKey field meta information. 
    ///</summary>
    public static string FieldNameHungerLevelKey {
        get {
            return "HungerLevelKey";
        }
    }
    ///<summary>
    ///The value for the HungerLevelDesc field
    ///</summary>
    public string HungerLevelDesc {
        get {
            // Ordinal 1 holds the description; keep it in step with the column order.
            return (string)_c1DataRow.GetFieldValueNotNull(1);
        }
        set {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
    ///<summary>
    ///indicates whether or not HungerLevelDesc is null. 
    ///</summary>
    public bool IsHungerLevelDescNull() {
        return _c1DataRow.IsFieldValueNull(1);
    }
    ///<summary>
    ///sets HungerLevelDesc to null. 
    ///</summary>
    public void SetHungerLevelDescNull() {
        _c1DataRow.SetFieldValueNull(1);
    }
    ///<summary>
    ///accesses the HungerLevelDesc field meta information. 
    ///</summary>
    public static string FieldNameHungerLevelDesc {
        get {
            return "HungerLevelDesc";
        }
    }

}
}
