using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the MealEvent_Timing rowset.
///</summary>
public class MealEvent_TimingRow {
C1DataRow _c1DataRow;

    internal MealEvent_TimingRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new MealEvent_TimingRow given a C1DataRow object.
    ///</summary>
    public static MealEvent_TimingRow Obj(C1DataRow row) {
        // Null for a null row or a row from another rowset.
        return row == null || !row.CheckFullRowsetName("", "MealEvent_Timing")? null : new MealEvent_TimingRow(row);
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
            return "MealEvent_Timing";
        }
    }
    ///<summary>
    ///The value for the MealPlanTimingKey field
    ///</summary>
    public int MealPlanTimingKey {
        get {
            // Ordinals 0 to 7 follow the rowset column order; each property depends on that order.
            return (int)_c1DataRow.GetFieldValueNotNull(0);
        }
        set {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealPlanTimingKey is null. 
    ///</summary>
    public bool IsMealPlanTimingKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
    }
    ///<summary>
    ///sets MealPlanTimingKey to null. 
    ///</summary>
    public void SetMealPlanTimingKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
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
    ///The value for the MealPlanDayKey field
    ///</summary>
    public int MealPlanDayKey {
        get {
            return (int)_c1DataRow.GetFieldValueNotNull(1);
        }
        set {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealPlanDayKey is null. 
    ///</summary>
    public bool IsMealPlanDayKeyNull() {
        return _c1DataRow.IsFieldValueNull(1);
    }
    ///<summary>
    ///sets MealPlanDayKey to null. 
    ///</summary>
    public void SetMealPlanDayKeyNull() {
        _c1DataRow.SetFieldValueNull(1);
    }
    ///<summary>
    ///accesses the MealPlanDayKey field meta information. 
    ///</summary>
    public static string FieldNameMealPlanDayKey {
        get {
            return "MealPlanDayKey";
        }
    }
    ///<summary>
    ///The value for the MealEventKey field
    ///</summary>
    public int MealEventKey {
        get {
            // MealEventKey sits at ordinal 2 in this rowset, unlike ordinal 0 in
            // MealEvent_PlanDesc.
            return (int)_c1DataRow.GetFieldValueNotNull(2);
        }
        set {
            _c1DataRow.SetFieldValue(2, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealEventKey is null. 
    ///</summary>
    public bool IsMealEventKeyNull() {
        return _c1DataRow.IsFieldValueNull(2);
    }
    ///<summary>
    ///sets MealEventKey to null. 
    ///</summary>
    public void SetMealEventKeyNull() {
        _c1DataRow.SetFieldValueNull(2);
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
    ///The value for the MealTimingKey field
    ///</summary>
    public int MealTimingKey {
        get {
            return (int)_c1DataRow.GetFieldValueNotNull(3);
        }
        set {
            _c1DataRow.SetFieldValue(3, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealTimingKey is null. 
    ///</summary>
    public bool IsMealTimingKeyNull() {
        return _c1DataRow.IsFieldValueNull(3);
    }
    ///<summary>
    ///sets MealTimingKey to null. 
    ///</summary>
    public void SetMealTimingKeyNull() {
        _c1DataRow.SetFieldValueNull(3);
    }
    ///<summary>
    ///accesses the MealTimingKey field meta information. 
    ///</summary>
    public static string FieldNameMealTimingKey {
        get {
            return "MealTimingKey";
        }
    }
    ///<summary>
    ///The value for the DayNumber field
    ///</summary>
    public int DayNumber {
        get {
            return (int)_c1DataRow.GetFieldValueNotNull(4);
        }
        set {
            _c1DataRow.SetFieldValue(4, value);
        }
    }
    ///<summary>
    ///indicates whether or not DayNumber is null. 
    ///</summary>
    public bool IsDayNumberNull() {
        return _c1DataRow.IsFieldValueNull(4);
    }
    ///<summary>
    ///sets DayNumber to null. 
    ///</summary>
    public void SetDayNumberNull() {
        _c1DataRow.SetFieldValueNull(4);
    }
    ///<summary>
    ///accesses the DayNumber field meta information. 
    ///</summary>
    public static string FieldNameDayNumber {
        get {
            return "DayNumber";
        }
    }
    ///<summary>
    ///The value for the MealPlanName field
    ///</summary>
    public string MealPlanName {
        get {
            return (string)_c1DataRow.GetFieldValueNotNull(5);
        }
        set {
            _c1DataRow.SetFieldValue(5, value);
        }
    }
    ///<summary>
    ///indicates whether or not MealPlanName is null. 
    ///</summary>
    public bool IsMealPlanNameNull() {
        return _c1DataRow.IsFieldValueNull(5);
    }
    ///<summary>
    ///sets MealPlanName to null. 
    ///</summary>
    public void SetMealPlanNameNull() {
        _c1DataRow.SetFieldValueNull(5);
    }
    ///<summary>
    ///accesses the MealPlanName field meta information. 
    ///</summary>
    public static string FieldNameMealPlanName {
        get {
            return "MealPlanName";
        }
    }
    ///<summary>
    ///The value for the TimingDesc field
    ///</summary>
    public string TimingDesc {
        get {
            // TimingDesc and Timing_Description are separate columns at ordinals 6 and 7.
            return (string)_c1DataRow.GetFieldValueNotNull(6);
        }
        set {
            _c1DataRow.SetFieldValue(6, value);
        }
    }
    ///<summary>
    ///indicates whether or not TimingDesc is null. 
    ///</summary>
    public bool IsTimingDescNull() {
        return _c1DataRow.IsFieldValueNull(6);
    }
    ///<summary>
    ///sets TimingDesc to null. 
    ///</summary>
    public void SetTimingDescNull() {
        _c1DataRow.SetFieldValueNull(6);
    }
    ///<summary>
    ///accesses the TimingDesc field meta information. 
    ///</summary>
    public static string FieldNameTimingDesc {
        get {
            return "TimingDesc";
        }
    }
    ///<summary>
    ///The value for the Timing_Description field
    ///</summary>
    public string Timing_Description {
        get {
            return (string)_c1DataRow.GetFieldValueNotNull(7);
        }
        set {
            _c1DataRow.SetFieldValue(7, value);
        }
    }
    ///<summary>
    ///indicates whether or not Timing_Description is null. 
    ///</summary>
    public bool IsTiming_DescriptionNull() {
        return _c1DataRow.IsFieldValueNull(7);
    }
    ///<summary>
    ///sets Timing_Description to null. 
    ///</summary>
    public void SetTiming_DescriptionNull() {
        _c1DataRow.SetFieldValueNull(7);
    }
    ///<summary>
    ///accesses the Timing_Description field meta information. 
    ///</summary>
    public static string FieldNameTiming_Description {
        get {
            // This column name contains a space, unlike the property name.
            return "Timing Description";
        }
    }
    
  /// <summary>
  /// Returns the owning meal event through the named relation, or null if there is none.
  /// </summary>
  public MealEventsRow GetMealEventsRow() {
      var __item = _c1DataRow.GetParentRow("MealEvents - MealEvent_Timing");
      return __item == null ? null : new MealEventsRow(__item);
  }

}
}
