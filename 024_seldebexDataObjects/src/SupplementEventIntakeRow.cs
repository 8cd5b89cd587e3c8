/*
 * Wraps one C1DataRow of the SupplementEventIntake rowset in typed accessors. Each column gets a
 * getter, a setter, a null test, a null setter and a static name string, and each is reached by
 * its position in the wrapped row. Callers get a checked instance from Obj. The relation methods
 * build instances straight from the parent rows they find. The wrapper keeps no state of its own
 * beyond the row reference.
 */
namespace seldebex.DataObjects
{
  /// <summary>
  /// This object represents the properties and methods of a SupplementEventIntake.
  /// </summary>
  public class SupplementEventIntakeRow
  {
    /// <summary>
    /// The only state. Every property and method delegates to this row, and nothing shown reassigns
    /// it after construction.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    /// <summary>
    /// Unlike Obj, this does no rowset check. Relation code in this assembly, such as
    /// GetSupplementEventIntakeRows on the timing row, calls it directly.
    /// </summary>
    internal SupplementEventIntakeRow(C1.Data.C1DataRow aC1DataRow)
    {
      _c1DataRow = aC1DataRow;
    }
    public static SupplementEventIntakeRow Obj(C1.Data.C1DataRow aC1DataRow)
    {
      // A null row, or one whose rowset name check against "SupplementEventIntake" fails, yields
      // null rather than an exception, so callers must null-test the result.
      if (aC1DataRow == null || !aC1DataRow.CheckFullRowsetName("", "SupplementEventIntake"))
        return null;

      return new SupplementEventIntakeRow(aC1DataRow);
    }
    public C1.Data.C1DataRow Row
    {
      get {return _c1DataRow;}
    }

    #region Attributes
    public static string TableName
    {
      get { return "SupplementEventIntake"; }
    }
    public int SupplementEventIntakeKey
    {
      // Fields are addressed by position 0 to 5, so each index must stay in step with the rowset's
      // column order. The (int) cast is an unboxing conversion, so the value must be boxed as
      // Int32.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsSupplementEventIntakeKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
    public void SetSupplementEventIntakeKeyNull() {_c1DataRow.SetFieldValueNull(0);}
    public static string FieldNameSupplementEventIntakeKey {get { return "SupplementEventIntakeKey"; }}

    public int SupplementEventTimingKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsSupplementEventTimingKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
    public void SetSupplementEventTimingKeyNull() {_c1DataRow.SetFieldValueNull(1);}
    public static string FieldNameSupplementEventTimingKey {get { return "SupplementEventTimingKey"; }}

    public int SupplementPlanSupKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsSupplementPlanSupKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
    public void SetSupplementPlanSupKeyNull() {_c1DataRow.SetFieldValueNull(2);}
    public static string FieldNameSupplementPlanSupKey {get { return "SupplementPlanSupKey"; }}

    public float Dosage
    {
      // The (float) cast unboxes, so it succeeds only when the value is boxed as Single. A value
      // boxed as Double throws InvalidCastException here.
      get { return (float)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsDosageNull() {return _c1DataRow.IsFieldValueNull(3);}
    public void SetDosageNull() {_c1DataRow.SetFieldValueNull(3);}
    public static string FieldNameDosage {get { return "Dosage"; }}

    public string Notes
    {
      get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
      set { _c1DataRow.SetFieldValue(4, value); }
    }
    public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(4);}
    public void SetNotesNull() {_c1DataRow.SetFieldValueNull(4);}
    public static string FieldNameNotes {get { return "Notes"; }}

    public bool ConsumedFlag
    {
      get { return (bool)_c1DataRow.GetFieldValueNotNull(5); }
      set { _c1DataRow.SetFieldValue(5, value); }
    }
    public bool IsConsumedFlagNull() {return _c1DataRow.IsFieldValueNull(5);}
    public void SetConsumedFlagNull() {_c1DataRow.SetFieldValueNull(5);}
    public static string FieldNameConsumedFlag {get { return "ConsumedFlag"; }}

    #endregion Attributes
    #region DataRelations
    /// <summary>
    /// Returns a <see cref="SupplementEventTimingRow"/> object through the <c>SupplementEventTiming - SupplementEventIntake</c> relationship.
    /// </summary>
    public SupplementEventTimingRow GetSupplementEventTimingRow()
    {
      // This is the same string the timing row exposes as
      // RelationNameSupplementEventTiming___SupplementEventIntake for its child lookup. When
      // GetParentRow returns null, this method returns null too.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("SupplementEventTiming - SupplementEventIntake");
      return dr == null? null: new SupplementEventTimingRow(dr);
    }
    /// <summary>
    /// Returns a <see cref="SupplementPlanSupRow"/> object through the <c>SupplementPlanSup - SupplementEventIntake</c> relationship.
    /// </summary>
    public SupplementPlanSupRow GetSupplementPlanSupRow()
    {
      // Works like the timing lookup but through the plan-supplement relation name, with null when
      // there is no parent.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("SupplementPlanSup - SupplementEventIntake");
      return dr == null? null: new SupplementPlanSupRow(dr);
    }
    #endregion DataRelations

  }
}
