using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the Mealevent_HungerBefore rowset.
///</summary>
public class Mealevent_HungerBeforeRow {
C1DataRow _c1DataRow;

    internal Mealevent_HungerBeforeRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new Mealevent_HungerBeforeRow given a C1DataRow object.
    ///</summary>
    public static Mealevent_HungerBeforeRow Obj(C1DataRow row) {
        // Null result means the row is absent or belongs to another rowset; callers must handle
        // it.
        return row == null || !row.CheckFullRowsetName("", "Mealevent_HungerBefore")? null : new Mealevent_HungerBeforeRow(row);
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
            return "Mealevent_HungerBefore";
        }
    }
    ///<summary>
    ///The value for the HungerLevelKey field
    ///</summary>
    public int HungerLevelKey {
        get {
            // The cast expects a stored int; check IsHungerLevelKeyNull beforehand when needed.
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
            // Description is read by ordinal 1, matching the rowset column order.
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
