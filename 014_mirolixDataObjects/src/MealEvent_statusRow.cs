using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the MealEvent_status rowset.
///</summary>
public class MealEvent_statusRow {
C1DataRow _c1DataRow;

    internal MealEvent_statusRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new MealEvent_statusRow given a C1DataRow object.
    ///</summary>
    public static MealEvent_statusRow Obj(C1DataRow row) {
        // Null for a null row or a row from another rowset.
        return row == null || !row.CheckFullRowsetName("", "MealEvent_status")? null : new MealEvent_statusRow(row);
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
            return "MealEvent_status";
        }
    }
    ///<summary>
    ///The value for the EvenStatusKey field
    ///</summary>
    public int EvenStatusKey {
        get {
            // The property keeps the column's spelling EvenStatusKey; renaming it would break the
            // match with FieldNameEvenStatusKey.
            return (int)_c1DataRow.GetFieldValueNotNull(0);
        }
        set {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
    ///<summary>
    ///indicates whether or not EvenStatusKey is null. 
    ///</summary>
    public bool IsEvenStatusKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
    }
    ///<summary>
    ///sets EvenStatusKey to null. 
    ///</summary>
    public void SetEvenStatusKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
    }
    ///<summary>
    ///accesses the EvenStatusKey field meta information. 
    ///</summary>
    public static string FieldNameEvenStatusKey {
        get {
            return "EvenStatusKey";
        }
    }
    ///<summary>
    ///The value for the EventStatusDesc field
    ///</summary>
    public string EventStatusDesc {
        get {
            // Ordinal 1 holds the status description.
            return (string)_c1DataRow.GetFieldValueNotNull(1);
        }
        set {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
    ///<summary>
    ///indicates whether or not EventStatusDesc is null. 
    ///</summary>
    public bool IsEventStatusDescNull() {
        return _c1DataRow.IsFieldValueNull(1);
    }
    ///<summary>
    ///sets EventStatusDesc to null. 
    ///</summary>
    public void SetEventStatusDescNull() {
        _c1DataRow.SetFieldValueNull(1);
    }
    ///<summary>
    ///accesses the EventStatusDesc field meta information. 
    ///</summary>
    public static string FieldNameEventStatusDesc {
        get {
            return "EventStatusDesc";
        }
    }

}
}
