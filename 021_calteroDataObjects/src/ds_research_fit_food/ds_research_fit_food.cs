/*
 * Typed views over C1DataRow objects from the ds_research_fit_food rowset. Each class holds one
 * row and maps each property to a fixed field index through a cast. Each property comes with a
 * null test, a null setter and a static field-name string. Obj is the checked way in: it wraps a
 * row only when its full rowset name matches. The two classes are linked by the relation
 * "Research_Ath_info - Research_data_MealFacts". An athlete info row lists its meal-fact children,
 * and a meal-fact row finds its athlete info parent, each call building new wrappers around the
 * rows the relation returns.
 */
namespace caltero.DataObjects.ds_research_fit_food {
public class Research_data_MealFactsRow {

    /// <summary>
    /// The only state a wrapper keeps. Every getter and setter goes straight to this row, so writes
    /// show in the row at once and nothing is cached here.
    /// </summary>
    C1.Data.C1DataRow _c1DataRow;
    /// <summary>
    /// Internal, so code outside this assembly must go through Obj. The relation methods in this
    /// file call it directly with rows taken from a relation, skipping the rowset check. There is
    /// no null check here, so a null row gives a wrapper whose members throw
    /// NullReferenceException.
    /// </summary>
    internal Research_data_MealFactsRow (C1.Data.C1DataRow row) {
        _c1DataRow = row;
    }

    /// <summary>
    /// Returns null instead of throwing, either when row is null or when CheckFullRowsetName
    /// rejects the pair (ds_research_fit_food, Research_data_MealFacts), so callers must test the
    /// result.
    /// </summary>
    public static Research_data_MealFactsRow Obj(C1.Data.C1DataRow row) {
        return row == null || !row.CheckFullRowsetName("ds_research_fit_food", "Research_data_MealFacts") ? null : new Research_data_MealFactsRow(row);
    }
    public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
    public static string TableViewName { get { return "Research_data_MealFacts"; } }

    /// <summary>
    /// Field indexes run 0 to 11 in the order of the properties below. The getter unboxes with a
    /// cast, so a stored value that is not a boxed int throws instead of converting. Call
    /// IsAthleteKeyNull first when the field may be empty.
    /// </summary>
    public int AthleteKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
        set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    public static string FieldNameAthleteKey { get { return "AthleteKey"; }}

    public int MealEventKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
        set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsMealEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
    public void SetMealEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }
    public static string FieldNameMealEventKey { get { return "MealEventKey"; }}

    public int FactKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
        set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsFactKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    public void SetFactKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    public static string FieldNameFactKey { get { return "FactKey"; }}

    /// <summary>
    /// String getters are reference casts rather than unboxing, so if GetFieldValueNotNull hands
    /// back a null reference it comes out as null. The int, double and DateTime getters have no
    /// such path.
    /// </summary>
    public string AthleteName {
        get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
        set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(3); }
    public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(3); }
    public static string FieldNameAthleteName { get { return "AthleteName"; }}

    public string MealPlanName {
        get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
        set { _c1DataRow.SetFieldValue(4, value); }
    }
    public bool IsMealPlanNameNull() { return _c1DataRow.IsFieldValueNull(4); }
    public void SetMealPlanNameNull() { _c1DataRow.SetFieldValueNull(4); }
    public static string FieldNameMealPlanName { get { return "MealPlanName"; }}

    public System.DateTime Date_From {
        get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(5); }
        set { _c1DataRow.SetFieldValue(5, value); }
    }
    public bool IsDate_FromNull() { return _c1DataRow.IsFieldValueNull(5); }
    public void SetDate_FromNull() { _c1DataRow.SetFieldValueNull(5); }
    /// <summary>
    /// The stored field name has a space ("Date From") where the property has an underscore, so
    /// lookups by name must use this string, not the property name.
    /// </summary>
    public static string FieldNameDate_From { get { return "Date From"; }}

    public System.DateTime Date_To {
        get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(6); }
        set { _c1DataRow.SetFieldValue(6, value); }
    }
    public bool IsDate_ToNull() { return _c1DataRow.IsFieldValueNull(6); }
    public void SetDate_ToNull() { _c1DataRow.SetFieldValueNull(6); }
    public static string FieldNameDate_To { get { return "Date To"; }}

    public int DisplaySeq {
        get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
        set { _c1DataRow.SetFieldValue(7, value); }
    }
    public bool IsDisplaySeqNull() { return _c1DataRow.IsFieldValueNull(7); }
    public void SetDisplaySeqNull() { _c1DataRow.SetFieldValueNull(7); }
    public static string FieldNameDisplaySeq { get { return "DisplaySeq"; }}

    public string FactDesc {
        get { return (string)_c1DataRow.GetFieldValueNotNull(8); }
        set { _c1DataRow.SetFieldValue(8, value); }
    }
    public bool IsFactDescNull() { return _c1DataRow.IsFieldValueNull(8); }
    public void SetFactDescNull() { _c1DataRow.SetFieldValueNull(8); }
    public static string FieldNameFactDesc { get { return "FactDesc"; }}

    public string FactUOMDesc {
        get { return (string)_c1DataRow.GetFieldValueNotNull(9); }
        set { _c1DataRow.SetFieldValue(9, value); }
    }
    public bool IsFactUOMDescNull() { return _c1DataRow.IsFieldValueNull(9); }
    public void SetFactUOMDescNull() { _c1DataRow.SetFieldValueNull(9); }
    public static string FieldNameFactUOMDesc { get { return "FactUOMDesc"; }}

    /// <summary>
    /// The cast needs a boxed double exactly. For example, a stored decimal 12.5m throws
    /// InvalidCastException here rather than becoming 12.5.
    /// </summary>
    public double SumFactValue {
        get { return (double)_c1DataRow.GetFieldValueNotNull(10); }
        set { _c1DataRow.SetFieldValue(10, value); }
    }
    public bool IsSumFactValueNull() { return _c1DataRow.IsFieldValueNull(10); }
    public void SetSumFactValueNull() { _c1DataRow.SetFieldValueNull(10); }
    public static string FieldNameSumFactValue { get { return "SumFactValue"; }}

    public double SumDailyPercent {
        get { return (double)_c1DataRow.GetFieldValueNotNull(11); }
        set { _c1DataRow.SetFieldValue(11, value); }
    }
    public bool IsSumDailyPercentNull() { return _c1DataRow.IsFieldValueNull(11); }
    public void SetSumDailyPercentNull() { _c1DataRow.SetFieldValueNull(11); }
    public static string FieldNameSumDailyPercent { get { return "SumDailyPercent"; }}

    /// <summary>
    /// Finds the parent through the relation named by this literal, which also appears in
    /// Research_Ath_infoRow.GetResearch_data_MealFactsRows and its RelationName property, so
    /// renaming the relation means changing all three. Returns null when there is no parent;
    /// otherwise it builds a new wrapper without the Obj check.
    /// </summary>
    public Research_Ath_infoRow GetResearch_Ath_infoRow() {
        C1.Data.C1DataRow relRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_MealFacts");
        return relRow == null ? null : new Research_Ath_infoRow(relRow);
    }
}

/// <summary>
/// Parent side of both relations in this file. It holds only the key and name fields, at indexes 0
/// and 1, and hands out arrays of child wrappers.
/// </summary>
public class Research_Ath_infoRow {

    C1.Data.C1DataRow _c1DataRow;
    internal Research_Ath_infoRow (C1.Data.C1DataRow row) {
        _c1DataRow = row;
    }

    public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row) {
        return row == null || !row.CheckFullRowsetName("ds_research_fit_food", "Research_Ath_info") ? null : new Research_Ath_infoRow(row);
    }
    public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
    public static string TableViewName { get { return "Research_Ath_info"; } }

    public int AthleteKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
        set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    public static string FieldNameAthleteKey { get { return "AthleteKey"; }}

    public string AthleteName {
        get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
        set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(1); }
    public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(1); }
    public static string FieldNameAthleteName { get { return "AthleteName"; }}

    /// <summary>
    /// The result has the same length and order as GetChildRows returns. An athlete with no meal
    /// facts gives an empty array, not null. Each call makes new wrapper objects, so results from
    /// two calls never match by reference.
    /// </summary>
    public Research_data_MealFactsRow[] GetResearch_data_MealFactsRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_MealFacts");
        int num = childRows.Length;
        Research_data_MealFactsRow[] result = new Research_data_MealFactsRow[num];
        for (int i=0; i < num; ++i)
            result[i] = new Research_data_MealFactsRow(childRows[i]);
        return result;
    }
    /// <summary>
    /// Same text as the literal passed to GetChildRows above and to GetParentRow in the meal-fact
    /// row, so it must change together with them.
    /// </summary>
    public static string RelationNameResearch_Ath_info___Research_data_MealFacts { get {return("Research_Ath_info - Research_data_MealFacts");} }

    /// <summary>
    /// Same pattern for fitness-score children, wrapped through their internal constructor with no
    /// rowset check.
    /// </summary>
    public Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_FitnessScore");
        int num = childRows.Length;
        Research_Data_FitnessScoreRow[] result = new Research_Data_FitnessScoreRow[num];
        for (int i=0; i < num; ++i)
            result[i] = new Research_Data_FitnessScoreRow(childRows[i]);
        return result;
    }
    public static string RelationNameResearch_Ath_info___Research_Data_FitnessScore { get {return("Research_Ath_info - Research_Data_FitnessScore");} }
}
}
