using System;

namespace seldebex.DataObjects
{
  /// <summary>
  /// This object represents the properties and methods of a SupplementEvents.
  /// </summary>
  public class SupplementEventsRow
  {
    /// <summary>
    /// Every property below works on this single row, and Obj is the only public way to create the
    /// wrapper.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    internal SupplementEventsRow(C1.Data.C1DataRow aC1DataRow)
    {
      _c1DataRow = aC1DataRow;
    }
    public static SupplementEventsRow Obj(C1.Data.C1DataRow aC1DataRow)
    {
      // The rowset name must be exactly "SupplementEvents"; a row from any other rowset gives
      // null.
      if (aC1DataRow == null || !aC1DataRow.CheckFullRowsetName("", "SupplementEvents"))
        return null;

      return new SupplementEventsRow(aC1DataRow);
    }
    public C1.Data.C1DataRow Row
    {
      get {return _c1DataRow;}
    }

    #region Attributes
    public static string TableName
    {
      get { return "SupplementEvents"; }
    }
    public int SupplementEventKey
    {
      // Column positions 0 to 6 are fixed here and must follow the field order of the
      // SupplementEvents rowset.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsSupplementEventKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
    public void SetSupplementEventKeyNull() {_c1DataRow.SetFieldValueNull(0);}
    public static string FieldNameSupplementEventKey {get { return "SupplementEventKey"; }}

    public int TestGroupSubjectKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsTestGroupSubjectKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
    public void SetTestGroupSubjectKeyNull() {_c1DataRow.SetFieldValueNull(1);}
    public static string FieldNameTestGroupSubjectKey {get { return "TestGroupSubjectKey"; }}

    public DateTime SupplementIntakeDate
    {
      // The date and the time are stored in separate DateTime columns; this code never merges
      // them.
      get { return (DateTime)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsSupplementIntakeDateNull() {return _c1DataRow.IsFieldValueNull(2);}
    public void SetSupplementIntakeDateNull() {_c1DataRow.SetFieldValueNull(2);}
    public static string FieldNameSupplementIntakeDate {get { return "SupplementIntakeDate"; }}

    public DateTime SupplementIntakeTime
    {
      // A null SupplementIntakeTime has no DateTime to return, so check IsSupplementIntakeTimeNull
      // before reading.
      get { return (DateTime)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsSupplementIntakeTimeNull() {return _c1DataRow.IsFieldValueNull(3);}
    public void SetSupplementIntakeTimeNull() {_c1DataRow.SetFieldValueNull(3);}
    public static string FieldNameSupplementIntakeTime {get { return "SupplementIntakeTime"; }}

    public int EventStatusKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
      set { _c1DataRow.SetFieldValue(4, value); }
    }
    public bool IsEventStatusKeyNull() {return _c1DataRow.IsFieldValueNull(4);}
    public void SetEventStatusKeyNull() {_c1DataRow.SetFieldValueNull(4);}
    public static string FieldNameEventStatusKey {get { return "EventStatusKey"; }}

    public string Notes
    {
      get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
      set { _c1DataRow.SetFieldValue(5, value); }
    }
    public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(5);}
    public void SetNotesNull() {_c1DataRow.SetFieldValueNull(5);}
    public static string FieldNameNotes {get { return "Notes"; }}

    public int SupplementPlanDayKey
    {
      // The SupplementPlanDayKey column comes last, at position 6, after Notes, so it does not
      // follow the order of the key fields.
      get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
      set { _c1DataRow.SetFieldValue(6, value); }
    }
    public bool IsSupplementPlanDayKeyNull() {return _c1DataRow.IsFieldValueNull(6);}
    public void SetSupplementPlanDayKeyNull() {_c1DataRow.SetFieldValueNull(6);}
    public static string FieldNameSupplementPlanDayKey {get { return "SupplementPlanDayKey"; }}

    #endregion Attributes
    #region DataRelations
    /// <summary>
    /// Returns a <see cref="SupEvent_Athlete_InfoRow"/> object through the <c>SupEvent_Athlete_Info - SupplementEvents</c> relationship.
    /// </summary>
    public SupEvent_Athlete_InfoRow GetSupEvent_Athlete_InfoRow()
    {
      // The parent row is looked up by the relation name; if there is no parent row, null is
      // returned.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("SupEvent_Athlete_Info - SupplementEvents");
      return dr == null? null: new SupEvent_Athlete_InfoRow(dr);
    }

    /// <summary>
    /// Gets all <see cref="SupEvent_Event_InfoRow"/> objects related to this
    /// object in the in the <c>SupplementEvents - SupEvent_Event_Info</c> relationship.
    /// </summary>
    public SupEvent_Event_InfoRow[] GetSupEvent_Event_InfoRows()
    {
      // Each child array is built to match the length of drs, so when there are no child rows an
      // empty array comes back, never null.
      C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows(RelationNameSupplementEvents___SupEvent_Event_Info);  // "SupplementEvents - SupEvent_Event_Info"
      int drsCount = drs.Length;
      SupEvent_Event_InfoRow[] rows = new SupEvent_Event_InfoRow[drsCount];
      for (int i=0; i<drsCount; i++)
      {
        // Each child is wrapped straight through the internal constructor, so the rowset name of
        // the child is not checked again.
        rows[i] =  new SupEvent_Event_InfoRow(drs[i]);
      }
      return rows;
    }
    /// <summary>
    /// Name for the relationship between SupplementEvents and SupEvent_Event_Info.
    /// </summary>
    public static string RelationNameSupplementEvents___SupEvent_Event_Info
    {
    	// The separator between the two table names is " - ", with a single space on each side,
    	// and it must match the relation name in the schema exactly.
    	get { return "SupplementEvents - SupEvent_Event_Info"; }
    }

    /// <summary>
    /// Gets all <see cref="SupEvent_EventCostRow"/> objects related to this
    /// object in the in the <c>SupplementEvents - SupEvent_EventCost</c> relationship.
    /// </summary>
    public SupEvent_EventCostRow[] GetSupEvent_EventCostRows()
    {
      // Child rows keep the order in which GetChildRows returns them; this loop does no sorting.
      C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows(RelationNameSupplementEvents___SupEvent_EventCost);  // "SupplementEvents - SupEvent_EventCost"
      int drsCount = drs.Length;
      SupEvent_EventCostRow[] rows = new SupEvent_EventCostRow[drsCount];
      for (int i=0; i<drsCount; i++)
      {
        rows[i] =  new SupEvent_EventCostRow(drs[i]);
      }
      return rows;
    }
    /// <summary>
    /// Name for the relationship between SupplementEvents and SupEvent_EventCost.
    /// </summary>
    public static string RelationNameSupplementEvents___SupEvent_EventCost
    {
    	get { return "SupplementEvents - SupEvent_EventCost"; }
    }

    /// <summary>
    /// Gets all <see cref="SupEvent_TimingRow"/> objects related to this
    /// object in the in the <c>SupplementEvents - SupEvent_Timing</c> relationship.
    /// </summary>
    public SupEvent_TimingRow[] GetSupEvent_TimingRows()
    {
      // SupEvent_Timing and SupplementEventTiming are two different relations; take care not to
      // mix up the names.
      C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows(RelationNameSupplementEvents___SupEvent_Timing);  // "SupplementEvents - SupEvent_Timing"
      int drsCount = drs.Length;
      SupEvent_TimingRow[] rows = new SupEvent_TimingRow[drsCount];
      for (int i=0; i<drsCount; i++)
      {
        rows[i] =  new SupEvent_TimingRow(drs[i]);
      }
      return rows;
    }
    /// <summary>
    /// Name for the relationship between SupplementEvents and SupEvent_Timing.
    /// </summary>
    public static string RelationNameSupplementEvents___SupEvent_Timing
    {
    	get { return "SupplementEvents - SupEvent_Timing"; }
    }

    /// <summary>
    /// Gets all <see cref="SupplementEventTimingRow"/> objects related to this
    /// object in the in the <c>SupplementEvents - SupplementEventTiming</c> relationship.
    /// </summary>
    public SupplementEventTimingRow[] GetSupplementEventTimingRows()
    {
      // SupplementEventTiming rows whose SupplementEventKey points to this event are the ones the
      // relation should return.
      C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows(RelationNameSupplementEvents___SupplementEventTiming);  // "SupplementEvents - SupplementEventTiming"
      int drsCount = drs.Length;
      SupplementEventTimingRow[] rows = new SupplementEventTimingRow[drsCount];
      for (int i=0; i<drsCount; i++)
      {
        rows[i] =  new SupplementEventTimingRow(drs[i]);
      }
      return rows;
    }
    /// <summary>
    /// Name for the relationship between SupplementEvents and SupplementEventTiming.
    /// </summary>
    public static string RelationNameSupplementEvents___SupplementEventTiming
    {
    	get { return "SupplementEvents - SupplementEventTiming"; }
    }

    /// <summary>
    /// Returns a <see cref="SupplementPlanDaysRow"/> object through the <c>SupplementPlanDays - SupplementEvents</c> relationship.
    /// </summary>
    public SupplementPlanDaysRow GetSupplementPlanDaysRow()
    {
      // Unlike the child getters, this relation name is written inline and has no public constant.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("SupplementPlanDays - SupplementEvents");
      return dr == null? null: new SupplementPlanDaysRow(dr);
    }
    #endregion DataRelations

  }
}
