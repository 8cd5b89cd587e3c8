using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the MealEvent_hungerlevels rowset.
///</summary>
public class MealEvent_hungerlevelsRow {
C1DataRow _c1DataRow;

    internal MealEvent_hungerlevelsRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new MealEvent_hungerlevelsRow given a C1DataRow object.
    ///</summary>
    public static MealEvent_hungerlevelsRow Obj(C1DataRow row) {
        // The name match is exact, including the lower-case spelling used by this rowset.
        return row == null || !row.CheckFullRowsetName("", "MealEvent_hungerlevels")? null : new MealEvent_hungerlevelsRow(row);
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
            return "MealEvent_hungerlevels";
        }
    }
    ///<summary>
    ///The value for the HungerLevelKey field
    ///</summary>
    public int HungerLevelKey {
        get {
            // Check IsHungerLevelKeyNull first if the value may be absent.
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
            // Ordinal 1 holds HungerLevelDesc.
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
