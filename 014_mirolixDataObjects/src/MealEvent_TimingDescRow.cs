using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the MealEvent_TimingDesc rowset.
///</summary>
public class MealEvent_TimingDescRow {
C1DataRow _c1DataRow;

    internal MealEvent_TimingDescRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new MealEvent_TimingDescRow given a C1DataRow object.
    ///</summary>
    public static MealEvent_TimingDescRow Obj(C1DataRow row) {
        // Null for a null row or a row from another rowset.
        return row == null || !row.CheckFullRowsetName("", "MealEvent_TimingDesc")? null : new MealEvent_TimingDescRow(row);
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
            return "MealEvent_TimingDesc";
        }
    }
    ///<summary>
    ///The value for the MealEventTimingKey field
    ///</summary>
    public int MealEventTimingKey {
        get {
            return (int)_c1DataRow.GetFieldValueNotNull(0);
        }
        set {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealEventTimingKey is null. 
    ///</summary>
    public bool IsMealEventTimingKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
    }
    ///<summary>
    ///sets MealEventTimingKey to null. 
    ///</summary>
    public void SetMealEventTimingKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
    }
    ///<summary>
    ///accesses the MealEventTimingKey field meta information. 
    ///</summary>
    public static string FieldNameMealEventTimingKey {
        get {
            return "MealEventTimingKey";
        }
    }
    ///<summary>
    ///The value for the MealPlanTimingKey field
    ///</summary>
    public int MealPlanTimingKey {
        get {
            return (int)_c1DataRow.GetFieldValueNotNull(1);
        }
        set {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealPlanTimingKey is null. 
    ///</summary>
    public bool IsMealPlanTimingKeyNull() {
        return _c1DataRow.IsFieldValueNull(1);
    }
    ///<summary>
    ///sets MealPlanTimingKey to null. 
    ///</summary>
    public void SetMealPlanTimingKeyNull() {
        _c1DataRow.SetFieldValueNull(1);
    }
    ///<summary>
    ///accesses the MealPlanTimingKey field meta information. 
    ///</summary>
    public static string FieldNameMealPlanTimingKey {
        get {
            return "MealPlanTimingKey";
        }
    }
    ///<summary>
    ///The value for the Timing_Desc field
    ///</summary>
    public string Timing_Desc {
        get {
            return (string)_c1DataRow.GetFieldValueNotNull(2);
        }
        set {
            _c1DataRow.SetFieldValue(2, value);
        }
    }
    ///<summary>
    ///indicates whether or not Timing_Desc is null. 
    ///</summary>
    public bool IsTiming_DescNull() {
        return _c1DataRow.IsFieldValueNull(2);
    }
    ///<summary>
    ///sets Timing_Desc to null. 
    ///</summary>
    public void SetTiming_DescNull() {
        _c1DataRow.SetFieldValueNull(2);
    }
    ///<summary>
    ///accesses the Timing_Desc field meta information. 
    ///</summary>
    public static string FieldNameTiming_Desc {
        get {
            // The column name has a space, so it differs from the property name Timing_Desc.
            return "Timing Desc";
        }
    }
    
  /// <summary>
  /// Finds the parent timing row through the named relation, or null when no parent exists.
  /// </summary>
  public MealEventTimingRow GetMealEventTimingRow() {
      var __item = _c1DataRow.GetParentRow("MealEventTiming - MealEvent_TimingDesc");
      return __item == null ? null : new MealEventTimingRow(__item);
  }

}
}
