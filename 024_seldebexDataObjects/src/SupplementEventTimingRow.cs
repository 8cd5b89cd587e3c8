namespace seldebex.DataObjects
{
  /// <summary>
  /// This object represents the properties and methods of a SupplementEventTiming.
  /// </summary>
  public class SupplementEventTimingRow
  {
    private C1.Data.C1DataRow _c1DataRow;

    internal SupplementEventTimingRow(C1.Data.C1DataRow aC1DataRow)
    {
      _c1DataRow = aC1DataRow;
    }
    public static SupplementEventTimingRow Obj(C1.Data.C1DataRow aC1DataRow)
    {
      // A wrapper is only ever created for a row from the "SupplementEventTiming" rowset; any
      // other row, or null, gives null.
      if (aC1DataRow == null || !aC1DataRow.CheckFullRowsetName("", "SupplementEventTiming"))
        return null;

      return new SupplementEventTimingRow(aC1DataRow);
    }
    public C1.Data.C1DataRow Row
    {
      get {return _c1DataRow;}
    }

    #region Attributes
    public static string TableName
    {
      get { return "SupplementEventTiming"; }
    }
    public int SupplementEventTimingKey
    {
      // Field indexes 0 to 3 are bound to the column order of SupplementEventTiming.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsSupplementEventTimingKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
    public void SetSupplementEventTimingKeyNull() {_c1DataRow.SetFieldValueNull(0);}
    public static string FieldNameSupplementEventTimingKey {get { return "SupplementEventTimingKey"; }}

    public int SupplementPlanTimingKey
    {
      // Reading this while the field is null throws; call IsSupplementPlanTimingKeyNull first.
      get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsSupplementPlanTimingKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
    public void SetSupplementPlanTimingKeyNull() {_c1DataRow.SetFieldValueNull(1);}
    public static string FieldNameSupplementPlanTimingKey {get { return "SupplementPlanTimingKey"; }}

    public int SupplementEventKey
    {
      // This key links the timing to its parent SupplementEvents row, which GetSupplementEventsRow
      // returns.
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsSupplementEventKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
    public void SetSupplementEventKeyNull() {_c1DataRow.SetFieldValueNull(2);}
    public static string FieldNameSupplementEventKey {get { return "SupplementEventKey"; }}

    public string Notes
    {
      get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(3);}
    public void SetNotesNull() {_c1DataRow.SetFieldValueNull(3);}
    public static string FieldNameNotes {get { return "Notes"; }}

    #endregion Attributes
    #region DataRelations
    /// <summary>
    /// Returns a <see cref="SupplementEventsRow"/> object through the <c>SupplementEvents - SupplementEventTiming</c> relationship.
    /// </summary>
    public SupplementEventsRow GetSupplementEventsRow()
    {
      // If there is no parent row, the result is null, not an empty wrapper.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("SupplementEvents - SupplementEventTiming");
      return dr == null? null: new SupplementEventsRow(dr);
    }

    /// <summary>
    /// Gets all <see cref="supEvent_supplementRow"/> objects related to this
    /// object in the in the <c>SupplementEventTiming - supEvent_supplement</c> relationship.
    /// </summary>
    public supEvent_supplementRow[] GetsupEvent_supplementRows()
    {
      // The relation name keeps its lowercase "supEvent_supplement", matching the class
      // supEvent_supplementRow.
      C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows(RelationNameSupplementEventTiming___supEvent_supplement);  // "SupplementEventTiming - supEvent_supplement"
      int drsCount = drs.Length;
      supEvent_supplementRow[] rows = new supEvent_supplementRow[drsCount];
      // Whatever the count, the result is never null; a timing with no child rows gives an array
      // of length 0.
      for (int i=0; i<drsCount; i++)
      {
        rows[i] =  new supEvent_supplementRow(drs[i]);
      }
      return rows;
    }
    /// <summary>
    /// Name for the relationship between SupplementEventTiming and supEvent_supplement.
    /// </summary>
    public static string RelationNameSupplementEventTiming___supEvent_supplement
    {
    	get { return "SupplementEventTiming - supEvent_supplement"; }
    }

    /// <summary>
    /// Gets all <see cref="SupEvent_Timing_InfoRow"/> objects related to this
    /// object in the in the <c>SupplementEventTiming - SupEvent_Timing_Info</c> relationship.
    /// </summary>
    public SupEvent_Timing_InfoRow[] GetSupEvent_Timing_InfoRows()
    {
      C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows(RelationNameSupplementEventTiming___SupEvent_Timing_Info);  // "SupplementEventTiming - SupEvent_Timing_Info"
      int drsCount = drs.Length;
      SupEvent_Timing_InfoRow[] rows = new SupEvent_Timing_InfoRow[drsCount];
      for (int i=0; i<drsCount; i++)
      {
        rows[i] =  new SupEvent_Timing_InfoRow(drs[i]);
      }
      return rows;
    }
    /// <summary>
    /// Name for the relationship between SupplementEventTiming and SupEvent_Timing_Info.
    /// </summary>
    public static string RelationNameSupplementEventTiming___SupEvent_Timing_Info
    {
    	get { return "SupplementEventTiming - SupEvent_Timing_Info"; }
    }

    /// <summary>
    /// Gets all <see cref="SupplementEventIntakeRow"/> objects related to this
    /// object in the in the <c>SupplementEventTiming - SupplementEventIntake</c> relationship.
    /// </summary>
    public SupplementEventIntakeRow[] GetSupplementEventIntakeRows()
    {
      // Each row from this relation should have a SupplementEventTimingKey equal to the key of
      // this timing.
      C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows(RelationNameSupplementEventTiming___SupplementEventIntake);  // "SupplementEventTiming - SupplementEventIntake"
      int drsCount = drs.Length;
      SupplementEventIntakeRow[] rows = new SupplementEventIntakeRow[drsCount];
      for (int i=0; i<drsCount; i++)
      {
        rows[i] =  new SupplementEventIntakeRow(drs[i]);
      }
      return rows;
    }
    /// <summary>
    /// Name for the relationship between SupplementEventTiming and SupplementEventIntake.
    /// </summary>
    public static string RelationNameSupplementEventTiming___SupplementEventIntake
    {
    	get { return "SupplementEventTiming - SupplementEventIntake"; }
    }

    /// <summary>
    /// Returns a <see cref="SupplementPlanTimingRow"/> object through the <c>SupplementPlanTiming - SupplementEventTiming</c> relationship.
    /// </summary>
    public SupplementPlanTimingRow GetSupplementPlanTimingRow()
    {
      // The parent is found by relation name, so if the plan timing row is not loaded, this
      // returns null.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("SupplementPlanTiming - SupplementEventTiming");
      return dr == null? null: new SupplementPlanTimingRow(dr);
    }
    #endregion DataRelations

  }
}
