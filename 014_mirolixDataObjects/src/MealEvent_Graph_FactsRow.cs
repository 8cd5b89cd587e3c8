using System;
using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the MealEvent_Graph_Facts rowset.
///</summary>
public class MealEvent_Graph_FactsRow {
/// <summary>
/// Every accessor goes through this row; the wrapper holds no copy of any value, so reads and
/// writes always reflect the row's current state.
/// </summary>
C1DataRow _c1DataRow;

    /// <summary>
    /// Internal so that outside code builds wrappers through Obj, which checks the rowset name
    /// first.
    /// </summary>
    internal MealEvent_Graph_FactsRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new MealEvent_Graph_FactsRow given a C1DataRow object.
    ///</summary>
    public static MealEvent_Graph_FactsRow Obj(C1DataRow row) {
        // Returns null rather than throwing for a null row or a row from another rowset, so
        // callers must test the result before use.
        return row == null || !row.CheckFullRowsetName("", "MealEvent_Graph_Facts")? null : new MealEvent_Graph_FactsRow(row);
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
            return "MealEvent_Graph_Facts";
        }
    }
    ///<summary>
    ///The value for the MealEventKey field
    ///</summary>
    public int MealEventKey {
        get {
            // The cast assumes a non-null int; call IsMealEventKeyNull first when the column can
            // be null.
            return (int)_c1DataRow.GetFieldValueNotNull(0);
        }
        set {
            // Columns are addressed by ordinal, so the order here must match the column order of
            // the rowset.
            _c1DataRow.SetFieldValue(0, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealEventKey is null. 
    ///</summary>
    public bool IsMealEventKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
    }
    ///<summary>
    ///sets MealEventKey to null. 
    ///</summary>
    public void SetMealEventKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
    }
    ///<summary>
    ///accesses the MealEventKey field meta information. 
    ///</summary>
    public static string FieldNameMealEventKey {
        get {
            return "MealEventKey";
        }
    }
    ///<summary>
    ///The value for the FactKey field
    ///</summary>
    public int FactKey {
        get {
            // Ordinal 1 must stay the FactKey column; reordering columns in the rowset silently
            // maps values to the wrong properties.
            return (int)_c1DataRow.GetFieldValueNotNull(1);
        }
        set {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
    ///<summary>
    ///indicates whether or not FactKey is null. 
    ///</summary>
    public bool IsFactKeyNull() {
        return _c1DataRow.IsFieldValueNull(1);
    }
    ///<summary>
    ///sets FactKey to null. 
    ///</summary>
    public void SetFactKeyNull() {
        _c1DataRow.SetFieldValueNull(1);
    }
    ///<summary>
    ///accesses the FactKey field meta information. 
    ///</summary>
    public static string FieldNameFactKey {
        get {
            return "FactKey";
        }
    }
    ///<summary>
    ///The value for the AthleteName field
    ///</summary>
    public string AthleteName {
        get {
            // Test IsAthleteNameNull before reading when the column can be empty.
            return (string)_c1DataRow.GetFieldValueNotNull(2);
        }
        set {
            _c1DataRow.SetFieldValue(2, value);
        }
    }
    ///<summary>
    ///indicates whether or not AthleteName is null. 
    ///</summary>
    public bool IsAthleteNameNull() {
        return _c1DataRow.IsFieldValueNull(2);
    }
    ///<summary>
    ///sets AthleteName to null. 
    ///</summary>
    public void SetAthleteNameNull() {
        _c1DataRow.SetFieldValueNull(2);
    }
    ///<summary>
    ///accesses the AthleteName field meta information. 
    ///</summary>
    public static string FieldNameAthleteName {
        get {
            return "AthleteName";
        }
    }
    ///<summary>
    ///The value for the EventDate field
    ///</summary>
    public DateTime EventDate {
        get {
            // The unboxing cast needs the stored value to be a DateTime exactly; any other stored
            // type fails at run time.
            return (DateTime)_c1DataRow.GetFieldValueNotNull(3);
        }
        set {
            _c1DataRow.SetFieldValue(3, value);
        }
    }
    ///<summary>
    ///indicates whether or not EventDate is null. 
    ///</summary>
    public bool IsEventDateNull() {
        return _c1DataRow.IsFieldValueNull(3);
    }
    ///<summary>
    ///sets EventDate to null. 
    ///</summary>
    public void SetEventDateNull() {
        _c1DataRow.SetFieldValueNull(3);
    }
    ///<summary>
    ///accesses the EventDate field meta information. 
    ///</summary>
    public static string FieldNameEventDate {
        get {
            return "EventDate";
        }
    }
    ///<summary>
    ///The value for the FactDesc field
    ///</summary>
    public string FactDesc {
        get {
            return (string)_c1DataRow.GetFieldValueNotNull(4);
        }
        set {
            _c1DataRow.SetFieldValue(4, value);
        }
    }
    ///<summary>
    ///indicates whether or not FactDesc is null. 
    ///</summary>
    public bool IsFactDescNull() {
        return _c1DataRow.IsFieldValueNull(4);
    }
    ///<summary>
    ///sets FactDesc to null. 
    ///</summary>
    public void SetFactDescNull() {
        _c1DataRow.SetFieldValueNull(4);
    }
    ///<summary>
    ///accesses the FactDesc field meta information. 
    ///</summary>
    public static string FieldNameFactDesc {
        get {
            return "FactDesc";
        }
    }
    ///<summary>
    ///The value for the DisplaySeq field
    ///</summary>
    public int DisplaySeq {
        get {
            // DisplaySeq reads ordinal 5; keep it aligned with the rowset's column order.
            return (int)_c1DataRow.GetFieldValueNotNull(5);
        }
        set {
            _c1DataRow.SetFieldValue(5, value);
        }
    }
    ///<summary>
    ///indicates whether or not DisplaySeq is null. 
    ///</summary>
    public bool IsDisplaySeqNull() {
        return _c1DataRow.IsFieldValueNull(5);
    }
    ///<summary>
    ///sets DisplaySeq to null. 
    ///</summary>
    public void SetDisplaySeqNull() {
        _c1DataRow.SetFieldValueNull(5);
    }
    ///<summary>
    ///accesses the DisplaySeq field meta information. 
    ///</summary>
    public static string FieldNameDisplaySeq {
        get {
            return "DisplaySeq";
        }
    }
    ///<summary>
    ///The value for the FactUOMDesc field
    ///</summary>
    public string FactUOMDesc {
        get {
            return (string)_c1DataRow.GetFieldValueNotNull(6);
        }
        set {
            _c1DataRow.SetFieldValue(6, value);
        }
    }
    ///<summary>
    ///indicates whether or not FactUOMDesc is null. 
    ///</summary>
    public bool IsFactUOMDescNull() {
        return _c1DataRow.IsFieldValueNull(6);
    }
    ///<summary>
    ///sets FactUOMDesc to null. 
    ///</summary>
    public void SetFactUOMDescNull() {
        _c1DataRow.SetFieldValueNull(6);
    }
    ///<summary>
    ///accesses the FactUOMDesc field meta information. 
    ///</summary>
    public static string FieldNameFactUOMDesc {
        get {
            return "FactUOMDesc";
        }
    }
    ///<summary>
    ///The value for the SumFactValue field
    ///</summary>
    public double SumFactValue {
        get {
            // The stored value must be boxed as a double; a boxed float or decimal fails the
            // unboxing cast.
            return (double)_c1DataRow.GetFieldValueNotNull(7);
        }
        set {
            _c1DataRow.SetFieldValue(7, value);
        }
    }
    ///<summary>
    ///indicates whether or not SumFactValue is null. 
    ///</summary>
    public bool IsSumFactValueNull() {
        return _c1DataRow.IsFieldValueNull(7);
    }
    ///<summary>
    ///sets SumFactValue to null. 
    ///</summary>
    public void SetSumFactValueNull() {
        _c1DataRow.SetFieldValueNull(7);
    }
    ///<summary>
    ///accesses the SumFactValue field meta information. 
    ///</summary>
    public static string FieldNameSumFactValue {
        get {
            return "SumFactValue";
        }
    }
    ///<summary>
    ///The value for the SumDailyPercent field
    ///</summary>
    public double SumDailyPercent {
        get {
            // Same unboxing rule as SumFactValue: the stored value must be a double.
            return (double)_c1DataRow.GetFieldValueNotNull(8);
        }
        set {
            _c1DataRow.SetFieldValue(8, value);
        }
    }
    ///<summary>
    ///indicates whether or not SumDailyPercent is null. 
    ///</summary>
    public bool IsSumDailyPercentNull() {
        return _c1DataRow.IsFieldValueNull(8);
    }
    ///<summary>
    ///sets SumDailyPercent to null. 
    ///</summary>
    public void SetSumDailyPercentNull() {
        _c1DataRow.SetFieldValueNull(8);
    }
    ///<summary>
    ///accesses the SumDailyPercent field meta information. 
    ///</summary>
    public static string FieldNameSumDailyPercent {
        get {
            return "SumDailyPercent";
        }
    }

}
}
