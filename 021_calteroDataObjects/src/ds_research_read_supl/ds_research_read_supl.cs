/*
 * Typed wrappers over C1DataRow objects of the ds_research_read_supl rowset: an athlete info
 * parent and two child row types, supplement and readings. Each child class maps fields by fixed
 * index, with a cast getter, a setter, null test and null set methods and a static field-name
 * string. Each child walks back to the parent through the same relation string the parent uses to
 * list it. Obj checks the rowset and table name before wrapping, while the relation methods wrap
 * rows directly. No wrapper keeps a copy of field data, so all reads and writes go to the held
 * row.
 */
namespace caltero.DataObjects.ds_research_read_supl {
public class Research_Ath_infoRow {

    C1.Data.C1DataRow _c1DataRow;
    internal Research_Ath_infoRow (C1.Data.C1DataRow row) {
        _c1DataRow = row;
    }

    /// <summary>
    /// Wraps a row only when CheckFullRowsetName accepts (ds_research_read_supl,
    /// Research_Ath_info). A null or rejected row gives null.
    /// </summary>
    public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row) {
        return row == null || !row.CheckFullRowsetName("ds_research_read_supl", "Research_Ath_info") ? null : new Research_Ath_infoRow(row);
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
    /// The result has the same length and order as GetChildRows returns, and is empty when there
    /// are none. This relation string is shared with
    /// Research_data_supplementRow.GetResearch_Ath_infoRow and the property below, so all three
    /// change together.
    /// </summary>
    public Research_data_supplementRow[] GetResearch_data_supplementRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_supplement");
        int num = childRows.Length;
        Research_data_supplementRow[] result = new Research_data_supplementRow[num];
        for (int i=0; i < num; ++i)
            result[i] = new Research_data_supplementRow(childRows[i]);
        return result;
    }
    public static string RelationNameResearch_Ath_info___Research_data_supplement { get {return("Research_Ath_info - Research_data_supplement");} }

    /// <summary>
    /// Readings hang off their own relation. A reading row finds this parent through the same
    /// string, and the supplement relation plays no part.
    /// </summary>
    public Research_data_ReadingsRow[] GetResearch_data_ReadingsRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_Readings");
        int num = childRows.Length;
        Research_data_ReadingsRow[] result = new Research_data_ReadingsRow[num];
        for (int i=0; i < num; ++i)
            result[i] = new Research_data_ReadingsRow(childRows[i]);
        return result;
    }
    public static string RelationNameResearch_Ath_info___Research_data_Readings { get {return("Research_Ath_info - Research_data_Readings");} }
}

/// <summary>
/// Child of the athlete info row through the supplement relation. It has fields 0 to 9: three int
/// keys, then name, dates, plan name, amount and descriptions.
/// </summary>
public class Research_data_supplementRow {

    C1.Data.C1DataRow _c1DataRow;
    /// <summary>
    /// No null check. Rows reach here either from Obj after its check or from the parent's child
    /// list without one.
    /// </summary>
    internal Research_data_supplementRow (C1.Data.C1DataRow row) {
        _c1DataRow = row;
    }

    /// <summary>
    /// Returns null for a null row or one whose rowset and table are not (ds_research_read_supl,
    /// Research_data_supplement).
    /// </summary>
    public static Research_data_supplementRow Obj(C1.Data.C1DataRow row) {
        return row == null || !row.CheckFullRowsetName("ds_research_read_supl", "Research_data_supplement") ? null : new Research_data_supplementRow(row);
    }
    public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
    public static string TableViewName { get { return "Research_data_supplement"; } }

    /// <summary>
    /// AthleteKey sits at index 0 in all three classes here. The getter unboxes to int, so any
    /// stored value that is not a boxed int throws instead of converting.
    /// </summary>
    public int AthleteKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
        set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    public static string FieldNameAthleteKey { get { return "AthleteKey"; }}

    public int SupplementEventKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
        set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsSupplementEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
    public void SetSupplementEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }
    public static string FieldNameSupplementEventKey { get { return "SupplementEventKey"; }}

    public int SupplementKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
        set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsSupplementKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    public void SetSupplementKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    public static string FieldNameSupplementKey { get { return "SupplementKey"; }}

    public string AthleteName {
        get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
        set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(3); }
    public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(3); }
    public static string FieldNameAthleteName { get { return "AthleteName"; }}

    /// <summary>
    /// The stored field name has spaces ("Intake Date From"), unlike the property, so name-based
    /// lookups must use FieldNameIntake_Date_From.
    /// </summary>
    public System.DateTime Intake_Date_From {
        get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(4); }
        set { _c1DataRow.SetFieldValue(4, value); }
    }
    public bool IsIntake_Date_FromNull() { return _c1DataRow.IsFieldValueNull(4); }
    public void SetIntake_Date_FromNull() { _c1DataRow.SetFieldValueNull(4); }
    public static string FieldNameIntake_Date_From { get { return "Intake Date From"; }}

    /// <summary>
    /// The unboxing cast needs a boxed DateTime. Check IsIntake_Date_ToNull before reading when the
    /// end date may be missing.
    /// </summary>
    public System.DateTime Intake_Date_To {
        get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(5); }
        set { _c1DataRow.SetFieldValue(5, value); }
    }
    public bool IsIntake_Date_ToNull() { return _c1DataRow.IsFieldValueNull(5); }
    public void SetIntake_Date_ToNull() { _c1DataRow.SetFieldValueNull(5); }
    public static string FieldNameIntake_Date_To { get { return "Intake Date To"; }}

    public string SupplementPlanName {
        get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
        set { _c1DataRow.SetFieldValue(6, value); }
    }
    public bool IsSupplementPlanNameNull() { return _c1DataRow.IsFieldValueNull(6); }
    public void SetSupplementPlanNameNull() { _c1DataRow.SetFieldValueNull(6); }
    public static string FieldNameSupplementPlanName { get { return "SupplementPlanName"; }}

    /// <summary>
    /// The cast needs a boxed double exactly. For example, a stored float 2.5f throws
    /// InvalidCastException here instead of becoming 2.5.
    /// </summary>
    public double Sum_ServingAmount {
        get { return (double)_c1DataRow.GetFieldValueNotNull(7); }
        set { _c1DataRow.SetFieldValue(7, value); }
    }
    public bool IsSum_ServingAmountNull() { return _c1DataRow.IsFieldValueNull(7); }
    public void SetSum_ServingAmountNull() { _c1DataRow.SetFieldValueNull(7); }
    public static string FieldNameSum_ServingAmount { get { return "Sum_ServingAmount"; }}

    /// <summary>
    /// Reference cast, so a null coming back from GetFieldValueNotNull passes through as null
    /// rather than throwing.
    /// </summary>
    public string UOMDesc {
        get { return (string)_c1DataRow.GetFieldValueNotNull(8); }
        set { _c1DataRow.SetFieldValue(8, value); }
    }
    public bool IsUOMDescNull() { return _c1DataRow.IsFieldValueNull(8); }
    public void SetUOMDescNull() { _c1DataRow.SetFieldValueNull(8); }
    public static string FieldNameUOMDesc { get { return "UOMDesc"; }}

    public string SupplementName {
        get { return (string)_c1DataRow.GetFieldValueNotNull(9); }
        set { _c1DataRow.SetFieldValue(9, value); }
    }
    public bool IsSupplementNameNull() { return _c1DataRow.IsFieldValueNull(9); }
    public void SetSupplementNameNull() { _c1DataRow.SetFieldValueNull(9); }
    public static string FieldNameSupplementName { get { return "SupplementName"; }}

    /// <summary>
    /// Looks up the parent through "Research_Ath_info - Research_data_supplement" and returns null
    /// when there is none. Otherwise it returns a new wrapper built without the Obj check, so two
    /// calls give different objects for the same row.
    /// </summary>
    public Research_Ath_infoRow GetResearch_Ath_infoRow() {
        C1.Data.C1DataRow relRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_supplement");
        return relRow == null ? null : new Research_Ath_infoRow(relRow);
    }
}

/// <summary>
/// Child of the athlete info row through the readings relation, with fields 0 to 10. ReadingTypeKey
/// comes last at index 10, after the text, dates and value, so the key fields are not all grouped
/// at the start.
/// </summary>
public class Research_data_ReadingsRow {

    C1.Data.C1DataRow _c1DataRow;
    internal Research_data_ReadingsRow (C1.Data.C1DataRow row) {
        _c1DataRow = row;
    }

    /// <summary>
    /// Checks (ds_research_read_supl, Research_data_Readings), so reading rows from another
    /// research rowset give null here.
    /// </summary>
    public static Research_data_ReadingsRow Obj(C1.Data.C1DataRow row) {
        return row == null || !row.CheckFullRowsetName("ds_research_read_supl", "Research_data_Readings") ? null : new Research_data_ReadingsRow(row);
    }
    public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
    public static string TableViewName { get { return "Research_data_Readings"; } }

    public int AthleteKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
        set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
    public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(0); }
    public static string FieldNameAthleteKey { get { return "AthleteKey"; }}

    public int ReadingEventKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
        set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsReadingEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
    public void SetReadingEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }
    public static string FieldNameReadingEventKey { get { return "ReadingEventKey"; }}

    /// <summary>
    /// The third int key, at index 2. Each key getter throws on a stored value that is not a boxed
    /// int, so test its null method first when it may be empty.
    /// </summary>
    public int ReadingEventTakenKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
        set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsReadingEventTakenKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
    public void SetReadingEventTakenKeyNull() { _c1DataRow.SetFieldValueNull(2); }
    public static string FieldNameReadingEventTakenKey { get { return "ReadingEventTakenKey"; }}

    public string AthleteName {
        get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
        set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(3); }
    public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(3); }
    public static string FieldNameAthleteName { get { return "AthleteName"; }}

    public string ReadingPlanName {
        get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
        set { _c1DataRow.SetFieldValue(4, value); }
    }
    public bool IsReadingPlanNameNull() { return _c1DataRow.IsFieldValueNull(4); }
    public void SetReadingPlanNameNull() { _c1DataRow.SetFieldValueNull(4); }
    public static string FieldNameReadingPlanName { get { return "ReadingPlanName"; }}

    public string ReadingTimingDesc {
        get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
        set { _c1DataRow.SetFieldValue(5, value); }
    }
    public bool IsReadingTimingDescNull() { return _c1DataRow.IsFieldValueNull(5); }
    public void SetReadingTimingDescNull() { _c1DataRow.SetFieldValueNull(5); }
    public static string FieldNameReadingTimingDesc { get { return "ReadingTimingDesc"; }}

    public string ReadingTypeDesc {
        get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
        set { _c1DataRow.SetFieldValue(6, value); }
    }
    public bool IsReadingTypeDescNull() { return _c1DataRow.IsFieldValueNull(6); }
    public void SetReadingTypeDescNull() { _c1DataRow.SetFieldValueNull(6); }
    public static string FieldNameReadingTypeDesc { get { return "ReadingTypeDesc"; }}

    public System.DateTime Reading_Date_From {
        get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(7); }
        set { _c1DataRow.SetFieldValue(7, value); }
    }
    public bool IsReading_Date_FromNull() { return _c1DataRow.IsFieldValueNull(7); }
    public void SetReading_Date_FromNull() { _c1DataRow.SetFieldValueNull(7); }
    public static string FieldNameReading_Date_From { get { return "Reading Date From"; }}

    /// <summary>
    /// The stored field name "Reading Date To" has spaces, unlike the property, so use
    /// FieldNameReading_Date_To for lookups by name.
    /// </summary>
    public System.DateTime Reading_Date_To {
        get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(8); }
        set { _c1DataRow.SetFieldValue(8, value); }
    }
    public bool IsReading_Date_ToNull() { return _c1DataRow.IsFieldValueNull(8); }
    public void SetReading_Date_ToNull() { _c1DataRow.SetFieldValueNull(8); }
    public static string FieldNameReading_Date_To { get { return "Reading Date To"; }}

    /// <summary>
    /// Decimal here, unlike the double sums in the supplement row. The cast needs a boxed decimal,
    /// so a stored double 98.6 throws InvalidCastException.
    /// </summary>
    public decimal ReadingValue {
        get { return (decimal)_c1DataRow.GetFieldValueNotNull(9); }
        set { _c1DataRow.SetFieldValue(9, value); }
    }
    public bool IsReadingValueNull() { return _c1DataRow.IsFieldValueNull(9); }
    public void SetReadingValueNull() { _c1DataRow.SetFieldValueNull(9); }
    public static string FieldNameReadingValue { get { return "ReadingValue"; }}

    /// <summary>
    /// Last field, at index 10. Any new field added after it must take index 11 in the getter,
    /// setter and both null methods.
    /// </summary>
    public int ReadingTypeKey {
        get { return (int)_c1DataRow.GetFieldValueNotNull(10); }
        set { _c1DataRow.SetFieldValue(10, value); }
    }
    public bool IsReadingTypeKeyNull() { return _c1DataRow.IsFieldValueNull(10); }
    public void SetReadingTypeKeyNull() { _c1DataRow.SetFieldValueNull(10); }
    public static string FieldNameReadingTypeKey { get { return "ReadingTypeKey"; }}

    /// <summary>
    /// Uses the same relation string as Research_Ath_infoRow.GetResearch_data_ReadingsRows. Returns
    /// null when there is no parent, and otherwise a new wrapper built without a rowset check.
    /// </summary>
    public Research_Ath_infoRow GetResearch_Ath_infoRow() {
        C1.Data.C1DataRow relRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_Readings");
        return relRow == null ? null : new Research_Ath_infoRow(relRow);
    }
}
}
