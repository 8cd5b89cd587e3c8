using C1.Data;

namespace mirolix.DataObjects {
///<summary>
///Represents a strongly-typed row in the MealEvent_PlanDesc rowset.
///</summary>
public class MealEvent_PlanDescRow {
C1DataRow _c1DataRow;

    internal MealEvent_PlanDescRow(C1DataRow row) {
        _c1DataRow = row;
    }
    ///<summary>
    ///returns a new MealEvent_PlanDescRow given a C1DataRow object.
    ///</summary>
    public static MealEvent_PlanDescRow Obj(C1DataRow row) {
        // Returns null for a null row or a row from any other rowset.
        return row == null || !row.CheckFullRowsetName("", "MealEvent_PlanDesc")? null : new MealEvent_PlanDescRow(row);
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
            return "MealEvent_PlanDesc";
        }
    }
    ///<summary>
    ///The value for the MealEventKey field
    ///</summary>
    public int MealEventKey {
        get {
            return (int)_c1DataRow.GetFieldValueNotNull(0);
        }
        set {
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
    ///The value for the MealPlanDayKey field
    ///</summary>
    public int MealPlanDayKey {
        get {
            // MealPlanDayKey sits at ordinal 1; reordering rowset columns breaks this mapping.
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
    ///The value for the Mealplan_desc field
    ///</summary>
    public string Mealplan_desc {
        get {
            // The property keeps the column's own underscore spelling, Mealplan_desc.
            return (string)_c1DataRow.GetFieldValueNotNull(2);
        }
        set {
            _c1DataRow.SetFieldValue(2, value);
        }
    }
    ///<summary>
    ///indicates whether or not Mealplan_desc is null. 
    ///</summary>
    public bool IsMealplan_descNull() {
        return _c1DataRow.IsFieldValueNull(2);
    }
    ///<summary>
    ///sets Mealplan_desc to null. 
    ///</summary>
    public void SetMealplan_descNull() {
        _c1DataRow.SetFieldValueNull(2);
    }
    ///<summary>
    ///accesses the Mealplan_desc field meta information. 
    ///</summary>
    public static string FieldNameMealplan_desc {
        get {
            return "Mealplan_desc";
        }
    }
    
  /// <summary>
  /// Follows the named relation to the owning meal event; the relation name string must match the
  /// schema exactly.
  /// </summary>
  public MealEventsRow GetMealEventsRow() {
      var __item = _c1DataRow.GetParentRow("MealEvents - MealEvent_PlanDesc");
      // A row with no parent gives null instead of a wrapper.
      return __item == null ? null : new MealEventsRow(__item);
  }

}
}
