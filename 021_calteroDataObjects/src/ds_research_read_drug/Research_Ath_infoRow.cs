/*
 * Typed wrapper for athlete info rows of the ds_research_read_drug rowset, shaped like the classes
 * of the same name in the other research namespaces. It maps key and name fields to indexes 0 and
 * 1 and has an Obj entry point that checks the rowset. It also lists two kinds of child rows,
 * drugs and readings, each through its own named relation.
 */
namespace caltero.DataObjects.ds_research_read_drug {
public class Research_Ath_infoRow {

    C1.Data.C1DataRow _c1DataRow;
    internal Research_Ath_infoRow (C1.Data.C1DataRow row) {
        _c1DataRow = row;
    }

    /// <summary>
    /// The check uses ds_research_read_drug, so this class and the same-named classes in sibling
    /// namespaces accept different rows even though their members match.
    /// </summary>
    public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row) {
        return row == null || !row.CheckFullRowsetName("ds_research_read_drug", "Research_Ath_info") ? null : new Research_Ath_infoRow(row);
    }
    public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
    public static string TableViewName { get { return "Research_Ath_info"; } }

    /// <summary>
    /// The unboxing cast throws if the stored value is not a boxed int, so test IsAthleteKeyNull
    /// first when the key may be empty.
    /// </summary>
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
    /// are no drug rows. The relation string must stay equal to the RelationName property below.
    /// </summary>
    public Research_data_drugsRow[] GetResearch_data_drugsRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_drugs");
        int num = childRows.Length;
        Research_data_drugsRow[] result = new Research_data_drugsRow[num];
        for (int i=0; i < num; ++i)
            result[i] = new Research_data_drugsRow(childRows[i]);
        return result;
    }
    public static string RelationNameResearch_Ath_info___Research_data_drugs { get {return("Research_Ath_info - Research_data_drugs");} }

    /// <summary>
    /// Readings use a different relation from drugs, so the two arrays come from separate child
    /// lists of the same row.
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
}
