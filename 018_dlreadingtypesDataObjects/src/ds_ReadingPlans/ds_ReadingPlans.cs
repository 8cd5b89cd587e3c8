/*
 * Wraps untyped C1DataRow objects from the ds_ReadingPlans rowsets in typed classes, one per table
 * or view. Each class reads and writes columns by fixed ordinal, and offers a null test and a null
 * setter for every column, plus static strings naming the table, its columns and its relations.
 * Four classes form a chain from plan to day to timing to type. Each link can fetch its children
 * as a freshly built typed array and its parent as a single wrapper, both through named relations.
 * The two view classes carry only columns. Obj checks a row's rowset before wrapping it, while the
 * internal constructors that the relation methods call skip that check.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingPlans
{
  /// <summary>
  /// Provides properties for accessing the data within the ReadingPlans data table row.
  /// </summary>
  public class ReadingPlansRow
  {
    /// <summary>
    /// The only state the class holds. Every accessor calls into this row, and no column value is
    /// kept here, so reads always reflect the row's current contents.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    /// <summary>
    /// Performs no rowset check and accepts null. Relation methods in the sibling classes call it
    /// directly on rows they got from a relation. A null stored here makes every later accessor
    /// throw NullReferenceException.
    /// </summary>
    internal ReadingPlansRow( C1.Data.C1DataRow c1DataRow)
    {
      _c1DataRow = c1DataRow;
    }

    /// <summary>
    /// Returns null in two cases: the argument is null, or CheckFullRowsetName does not confirm the
    /// pair ("ds_ReadingPlans", "ReadingPlans"). Callers must therefore test the result before use,
    /// unlike the constructor path, which never yields null.
    /// </summary>
    public static ReadingPlansRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      // The || short-circuits, so CheckFullRowsetName is never called on a null row.
      if (c1DataRow == null ||
          !c1DataRow.CheckFullRowsetName("ds_ReadingPlans", "ReadingPlans"))
        return null;
      return new ReadingPlansRow(c1DataRow);
    }

    public C1.Data.C1DataRow Row
    {
      get
      {
        // Hands out the same row object the accessors use, so a change made through it is seen by
        // this wrapper's getters, and the reverse holds too.
        return _c1DataRow;
      }
    }

    //--------------------------------------
    // ReadingPlans Data Table Name
    //--------------------------------------
    public static string TableViewName
    {
      get
      {
        // The same literal Obj passes as its second argument; if the table is renamed, both must
        // change together.
        return "ReadingPlans";
      }
    }

    //--------------------------------------

    public int ReadingPlanKey
    {
      get
      {
        // Ordinal 0 follows the rowset's column order, not the name in FieldNameReadingPlanKey, so
        // a reordered schema points this property at a different column. The (int) cast unboxes
        // and throws InvalidCastException unless the stored object is a boxed int.
        // IsReadingPlanKeyNull lets a caller test for null first.
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        // The int is boxed and handed over as is; any range or type check is left to
        // SetFieldValue.
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    /// <summary>
    /// Tests the value at ordinal 0 directly and does not go through the getter's cast, so it is
    /// the way to inspect a possibly null column without risking the exception.
    /// </summary>
    public bool IsReadingPlanKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    /// <summary>
    /// The int setter cannot express null, so clearing this column has to go through here.
    /// </summary>
    public void SetReadingPlanKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    //--------------------------------------

    public static string FieldNameReadingPlanKey
    {
      get
      {
        return "ReadingPlanKey";
      }
    }

    //--------------------------------------

    public string ReadingPlanName
    {
      get
      {
        // A string cast passes a null reference through unchanged, but any other non-string object
        // stored at ordinal 1 throws InvalidCastException.
        return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsReadingPlanNameNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetReadingPlanNameNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    //--------------------------------------

    public static string FieldNameReadingPlanName
    {
      get
      {
        return "ReadingPlanName";
      }
    }

    //--------------------------------------

    public bool ActiveFlag
    {
      get
      {
        // Only a boxed bool survives this cast. A null or differently typed value at ordinal 2
        // throws, so check IsActiveFlagNull where that can occur.
        return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsActiveFlagNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetActiveFlagNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    //--------------------------------------

    public static string FieldNameActiveFlag
    {
      get
      {
        return "ActiveFlag";
      }
    }

    //--------------------------------------

    public string Notes
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        _c1DataRow.SetFieldValue(3, value);
      }
    }

    public bool IsNotesNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    public void SetNotesNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    //--------------------------------------

    public static string FieldNameNotes
    {
      get
      {
        return "Notes";
      }
    }

    //--------------------------------------

    public int UOMClassKey
    {
      get
      {
        // The ordinals in this class run from 0 to 5 in declaration order. A new column must take
        // a fresh ordinal that matches its position in the rowset, or it will read another
        // column's data.
        return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        _c1DataRow.SetFieldValue(4, value);
      }
    }

    public bool IsUOMClassKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(4);
    }

    public void SetUOMClassKeyNull()
    {
      _c1DataRow.SetFieldValueNull(4);
    }

    //--------------------------------------

    public static string FieldNameUOMClassKey
    {
      get
      {
        return "UOMClassKey";
      }
    }

    //--------------------------------------

    public int WeekFrequencyKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
      }
      set
      {
        _c1DataRow.SetFieldValue(5, value);
      }
    }

    public bool IsWeekFrequencyKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(5);
    }

    public void SetWeekFrequencyKeyNull()
    {
      _c1DataRow.SetFieldValueNull(5);
    }

    //--------------------------------------

    public static string FieldNameWeekFrequencyKey
    {
      get
      {
        return "WeekFrequencyKey";
      }
    }

    //--------------------------------------

    public ReadingPlanDaysRow[] GetReadingPlanDaysRows()
    {
      // The relation literal must match RelationNameReadingPlans___ReadingPlanDays and the name
      // ReadingPlanDaysRow.GetReadingPlansRow uses for the same relation, so all three change
      // together.
      C1.Data.C1DataRow[] fkRows = _c1DataRow.GetChildRows("ReadingPlans - ReadingPlanDays");
      int fkRowsLength = fkRows.Length;
      // The length is never negative, so the checked conversion to uint never throws. Zero
      // children give an empty array, not null, and callers can loop without a null test.
      ReadingPlanDaysRow[] rows = new ReadingPlanDaysRow[checked((uint)fkRowsLength)];
      // Wraps each child through the internal constructor in the order GetChildRows returned them,
      // with no rowset check per child.
      for (int i = 0; (i < fkRowsLength); i = (i + 1))
      {
        rows[i] = new ReadingPlanDaysRow(fkRows[i]);
      }
      return rows;
    }

    /// <summary>
    /// Published for other code. The method above repeats the string rather than reading this
    /// property.
    /// </summary>
    public static string RelationNameReadingPlans___ReadingPlanDays
    {
      get
      {
        return "ReadingPlans - ReadingPlanDays";
      }
    }

    //--------------------------------------

    public ReadPlan_ReadingTypeUOMRow[] GetReadPlan_ReadingTypeUOMRows()
    {
      // Each call builds a new array and new wrappers. A later change to the set of child rows
      // therefore does not show up in an array obtained earlier.
      C1.Data.C1DataRow[] fkRows = _c1DataRow.GetChildRows("ReadingPlans - ReadPlan_ReadingTypeUOM");
      int fkRowsLength = fkRows.Length;
      ReadPlan_ReadingTypeUOMRow[] rows = new ReadPlan_ReadingTypeUOMRow[checked((uint)fkRowsLength)];
      for (int i = 0; (i < fkRowsLength); i = (i + 1))
      {
        rows[i] = new ReadPlan_ReadingTypeUOMRow(fkRows[i]);
      }
      return rows;
    }

    public static string RelationNameReadingPlans___ReadPlan_ReadingTypeUOM
    {
      get
      {
        return "ReadingPlans - ReadPlan_ReadingTypeUOM";
      }
    }

    //--------------------------------------

    public ReadPlan_PatternRow[] GetReadPlan_PatternRows()
    {
      // Same pattern as the other child lookups, over the ReadPlan_Pattern relation; an empty
      // result is a zero-length array.
      C1.Data.C1DataRow[] fkRows = _c1DataRow.GetChildRows("ReadingPlans - ReadPlan_Pattern");
      int fkRowsLength = fkRows.Length;
      ReadPlan_PatternRow[] rows = new ReadPlan_PatternRow[checked((uint)fkRowsLength)];
      for (int i = 0; (i < fkRowsLength); i = (i + 1))
      {
        rows[i] = new ReadPlan_PatternRow(fkRows[i]);
      }
      return rows;
    }

    public static string RelationNameReadingPlans___ReadPlan_Pattern
    {
      get
      {
        return "ReadingPlans - ReadPlan_Pattern";
      }
    }

    //--------------------------------------

    public AthleteReadingPlansRow[] GetAthleteReadingPlansRows()
    {
      // Same pattern over the AthleteReadingPlans relation; each call builds a fresh array, so one
      // held from an earlier call does not change.
      C1.Data.C1DataRow[] fkRows = _c1DataRow.GetChildRows("ReadingPlans - AthleteReadingPlans");
      int fkRowsLength = fkRows.Length;
      AthleteReadingPlansRow[] rows = new AthleteReadingPlansRow[checked((uint)fkRowsLength)];
      for (int i = 0; (i < fkRowsLength); i = (i + 1))
      {
        rows[i] = new AthleteReadingPlansRow(fkRows[i]);
      }
      return rows;
    }

    public static string RelationNameReadingPlans___AthleteReadingPlans
    {
      get
      {
        return "ReadingPlans - AthleteReadingPlans";
      }
    }

    //--------------------------------------

    public ReadPlan_UOMclassRow GetReadPlan_UOMclassRow()
    {
      // This relation literal appears only here; no RelationName property in the class exposes it.
      // When GetParentRow finds no parent row, the method returns null rather than an empty
      // wrapper.
      C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadPlan_UOMclass - ReadingPlans");
      if ((parentRow == null))
        return null;
      return new ReadPlan_UOMclassRow(parentRow);
    }
  }
}


namespace dl_readingtypes.DataObjects.ds_ReadingPlans
{
  /// <summary>
  /// Provides properties for accessing the data within the ReadingPlanTiming data table row.
  /// </summary>
  public class ReadingPlanTimingRow
  {
    /// <summary>
    /// The wrapped timing row, read and written by ordinal in the same way as the other classes.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    /// <summary>
    /// Same unchecked path as the other row classes: used by
    /// ReadingPlanDaysRow.GetReadingPlanTimingRows and by
    /// ReadingPlanTypesRow.GetReadingPlanTimingRow.
    /// </summary>
    internal ReadingPlanTimingRow( C1.Data.C1DataRow c1DataRow)
    {
      _c1DataRow = c1DataRow;
    }

    /// <summary>
    /// Returns null for a null row or one that CheckFullRowsetName does not confirm as
    /// ("ds_ReadingPlans", "ReadingPlanTiming").
    /// </summary>
    public static ReadingPlanTimingRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (c1DataRow == null ||
          !c1DataRow.CheckFullRowsetName("ds_ReadingPlans", "ReadingPlanTiming"))
        return null;
      return new ReadingPlanTimingRow(c1DataRow);
    }

    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    //--------------------------------------
    // ReadingPlanTiming Data Table Name
    //--------------------------------------
    public static string TableViewName
    {
      get
      {
        return "ReadingPlanTiming";
      }
    }

    //--------------------------------------

    public int ReadingPlanTimingKey
    {
      get
      {
        // In this class ReadingPlanTimingKey sits at ordinal 0, but the same name sits at ordinal
        // 1 in ReadingPlanTypesRow, so ordinals cannot be copied between classes.
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsReadingPlanTimingKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetReadingPlanTimingKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    //--------------------------------------

    public static string FieldNameReadingPlanTimingKey
    {
      get
      {
        return "ReadingPlanTimingKey";
      }
    }

    //--------------------------------------

    public int ReadingPlanDayKey
    {
      get
      {
        // ReadingPlanDayKey is at ordinal 1 here and at ordinal 0 in ReadingPlanDaysRow. The unbox
        // throws unless a boxed int is stored.
        return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsReadingPlanDayKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetReadingPlanDayKeyNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    //--------------------------------------

    public static string FieldNameReadingPlanDayKey
    {
      get
      {
        return "ReadingPlanDayKey";
      }
    }

    //--------------------------------------

    public int ReadingTimingKey
    {
      get
      {
        // Ordinal 2. ReadPlan_ReadingTimingRow has a column with this name at ordinal 0.
        return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsReadingTimingKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetReadingTimingKeyNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    //--------------------------------------

    public static string FieldNameReadingTimingKey
    {
      get
      {
        return "ReadingTimingKey";
      }
    }

    //--------------------------------------

    public bool ActiveFlag
    {
      get
      {
        // Only a boxed bool passes the cast; test IsActiveFlagNull first when the column may be
        // null.
        return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        _c1DataRow.SetFieldValue(3, value);
      }
    }

    public bool IsActiveFlagNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    public void SetActiveFlagNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    //--------------------------------------

    public static string FieldNameActiveFlag
    {
      get
      {
        return "ActiveFlag";
      }
    }

    //--------------------------------------

    public string Notes
    {
      get
      {
        // A null reference comes back as null; a non-string value throws InvalidCastException.
        return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        _c1DataRow.SetFieldValue(4, value);
      }
    }

    public bool IsNotesNull()
    {
      return _c1DataRow.IsFieldValueNull(4);
    }

    public void SetNotesNull()
    {
      _c1DataRow.SetFieldValueNull(4);
    }

    //--------------------------------------

    public static string FieldNameNotes
    {
      get
      {
        return "Notes";
      }
    }

    //--------------------------------------

    public ReadingPlanTypesRow[] GetReadingPlanTypesRows()
    {
      // The relation name is shared with ReadingPlanTypesRow.GetReadingPlanTimingRow and with the
      // RelationName property below, so keep all three equal. No children gives an empty array.
      C1.Data.C1DataRow[] fkRows = _c1DataRow.GetChildRows("ReadingPlanTiming - ReadingPlanTypes");
      int fkRowsLength = fkRows.Length;
      ReadingPlanTypesRow[] rows = new ReadingPlanTypesRow[checked((uint)fkRowsLength)];
      for (int i = 0; (i < fkRowsLength); i = (i + 1))
      {
        rows[i] = new ReadingPlanTypesRow(fkRows[i]);
      }
      return rows;
    }

    public static string RelationNameReadingPlanTiming___ReadingPlanTypes
    {
      get
      {
        return "ReadingPlanTiming - ReadingPlanTypes";
      }
    }

    //--------------------------------------

    public ReadPlan_Timing_InfoRow[] GetReadPlan_Timing_InfoRows()
    {
      // Same child-fetch pattern over the ReadPlan_Timing_Info relation; the length conversion
      // cannot throw because the count is never negative.
      C1.Data.C1DataRow[] fkRows = _c1DataRow.GetChildRows("ReadingPlanTiming - ReadPlan_Timing_Info");
      int fkRowsLength = fkRows.Length;
      ReadPlan_Timing_InfoRow[] rows = new ReadPlan_Timing_InfoRow[checked((uint)fkRowsLength)];
      for (int i = 0; (i < fkRowsLength); i = (i + 1))
      {
        rows[i] = new ReadPlan_Timing_InfoRow(fkRows[i]);
      }
      return rows;
    }

    public static string RelationNameReadingPlanTiming___ReadPlan_Timing_Info
    {
      get
      {
        return "ReadingPlanTiming - ReadPlan_Timing_Info";
      }
    }

    //--------------------------------------

    public ReadingPlanDaysRow GetReadingPlanDaysRow()
    {
      // Uses the relation that ReadingPlanDaysRow.GetReadingPlanTimingRows walks in the
      // parent-to-child direction. Returns null when the row has no parent under it.
      C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingPlanDays - ReadingPlanTiming");
      if ((parentRow == null))
        return null;
      return new ReadingPlanDaysRow(parentRow);
    }
  }
}


namespace dl_readingtypes.DataObjects.ds_ReadingPlans
{
  /// <summary>
  /// Provides properties for accessing the data within the ReadingPlanTypes data table row.
  /// </summary>
  public class ReadingPlanTypesRow
  {
    /// <summary>
    /// The wrapped type row; this class sits at the bottom of the chain and only looks upward.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    internal ReadingPlanTypesRow( C1.Data.C1DataRow c1DataRow)
    {
      _c1DataRow = c1DataRow;
    }

    /// <summary>
    /// Returns null for a null row or one that CheckFullRowsetName does not confirm as
    /// ("ds_ReadingPlans", "ReadingPlanTypes").
    /// </summary>
    public static ReadingPlanTypesRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (c1DataRow == null ||
          !c1DataRow.CheckFullRowsetName("ds_ReadingPlans", "ReadingPlanTypes"))
        return null;
      return new ReadingPlanTypesRow(c1DataRow);
    }

    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    //--------------------------------------
    // ReadingPlanTypes Data Table Name
    //--------------------------------------
    public static string TableViewName
    {
      get
      {
        return "ReadingPlanTypes";
      }
    }

    //--------------------------------------

    public int ReadingPlanTypeKey
    {
      get
      {
        // Ordinals here run from 0 to 4. The key is at 0 and the timing key at 1, the reverse of
        // ReadingPlanTimingRow.
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsReadingPlanTypeKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetReadingPlanTypeKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    //--------------------------------------

    public static string FieldNameReadingPlanTypeKey
    {
      get
      {
        return "ReadingPlanTypeKey";
      }
    }

    //--------------------------------------

    public int ReadingPlanTimingKey
    {
      get
      {
        // Unboxes ordinal 1. A null stored there throws on the cast, so check
        // IsReadingPlanTimingKeyNull first.
        return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsReadingPlanTimingKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetReadingPlanTimingKeyNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    //--------------------------------------

    public static string FieldNameReadingPlanTimingKey
    {
      get
      {
        return "ReadingPlanTimingKey";
      }
    }

    //--------------------------------------

    public int ReadingTypeUOMKey
    {
      get
      {
        // Ordinal 2, with the same boxed-int requirement as the other keys.
        return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsReadingTypeUOMKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetReadingTypeUOMKeyNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    //--------------------------------------

    public static string FieldNameReadingTypeUOMKey
    {
      get
      {
        return "ReadingTypeUOMKey";
      }
    }

    //--------------------------------------

    public bool ActiveFlag
    {
      get
      {
        // Ordinal 3; only a boxed bool survives the cast.
        return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        _c1DataRow.SetFieldValue(3, value);
      }
    }

    public bool IsActiveFlagNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    public void SetActiveFlagNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    //--------------------------------------

    public static string FieldNameActiveFlag
    {
      get
      {
        return "ActiveFlag";
      }
    }

    //--------------------------------------

    public string Notes
    {
      get
      {
        // Ordinal 4; a null reference passes through unchanged.
        return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        _c1DataRow.SetFieldValue(4, value);
      }
    }

    public bool IsNotesNull()
    {
      return _c1DataRow.IsFieldValueNull(4);
    }

    public void SetNotesNull()
    {
      _c1DataRow.SetFieldValueNull(4);
    }

    //--------------------------------------

    public static string FieldNameNotes
    {
      get
      {
        return "Notes";
      }
    }

    //--------------------------------------

    public ReadingPlanTimingRow GetReadingPlanTimingRow()
    {
      // Follows the same relation name as ReadingPlanTimingRow.GetReadingPlanTypesRows and
      // RelationNameReadingPlanTiming___ReadingPlanTypes, so a rename must touch all three. A null
      // parent becomes a null result.
      C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingPlanTiming - ReadingPlanTypes");
      if ((parentRow == null))
        return null;
      return new ReadingPlanTimingRow(parentRow);
    }
  }
}


namespace dl_readingtypes.DataObjects.ds_ReadingPlans
{
  /// <summary>
  /// Provides properties for accessing the data within the ReadingPlanDays data table row.
  /// </summary>
  public class ReadingPlanDaysRow
  {
    /// <summary>
    /// The wrapped day row; this class links both up to a plan and down to timings.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    internal ReadingPlanDaysRow( C1.Data.C1DataRow c1DataRow)
    {
      _c1DataRow = c1DataRow;
    }

    /// <summary>
    /// Returns null for a null row or one that CheckFullRowsetName does not confirm as
    /// ("ds_ReadingPlans", "ReadingPlanDays").
    /// </summary>
    public static ReadingPlanDaysRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (c1DataRow == null ||
          !c1DataRow.CheckFullRowsetName("ds_ReadingPlans", "ReadingPlanDays"))
        return null;
      return new ReadingPlanDaysRow(c1DataRow);
    }

    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    //--------------------------------------
    // ReadingPlanDays Data Table Name
    //--------------------------------------
    public static string TableViewName
    {
      get
      {
        return "ReadingPlanDays";
      }
    }

    //--------------------------------------

    public int ReadingPlanDayKey
    {
      get
      {
        // ReadingPlanDayKey is at ordinal 0 here, whereas ReadingPlanTimingRow keeps the same name
        // at ordinal 1.
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsReadingPlanDayKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetReadingPlanDayKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    //--------------------------------------

    public static string FieldNameReadingPlanDayKey
    {
      get
      {
        return "ReadingPlanDayKey";
      }
    }

    //--------------------------------------

    public int ReadingPlanKey
    {
      get
      {
        // ReadingPlanKey is at ordinal 1, one place after its position in ReadingPlansRow.
        return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsReadingPlanKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetReadingPlanKeyNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    //--------------------------------------

    public static string FieldNameReadingPlanKey
    {
      get
      {
        return "ReadingPlanKey";
      }
    }

    //--------------------------------------

    public string Notes
    {
      get
      {
        // Ordinal 2 holds Notes here, unlike the plan and timing classes, where Notes comes last.
        return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsNotesNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetNotesNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    //--------------------------------------

    public static string FieldNameNotes
    {
      get
      {
        return "Notes";
      }
    }

    //--------------------------------------

    public int DayNbr
    {
      get
      {
        // DayNbr is unboxed as int, so a null or non-int value at ordinal 3 throws
        // InvalidCastException.
        return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        _c1DataRow.SetFieldValue(3, value);
      }
    }

    public bool IsDayNbrNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    public void SetDayNbrNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    //--------------------------------------

    public static string FieldNameDayNbr
    {
      get
      {
        return "DayNbr";
      }
    }

    //--------------------------------------

    public bool ActiveFlag
    {
      get
      {
        // Ordinal 4; the bool cast fails on anything but a boxed bool.
        return ((bool)(_c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        _c1DataRow.SetFieldValue(4, value);
      }
    }

    public bool IsActiveFlagNull()
    {
      return _c1DataRow.IsFieldValueNull(4);
    }

    public void SetActiveFlagNull()
    {
      _c1DataRow.SetFieldValueNull(4);
    }

    //--------------------------------------

    public static string FieldNameActiveFlag
    {
      get
      {
        return "ActiveFlag";
      }
    }

    //--------------------------------------

    public int WeekPatternKey
    {
      get
      {
        // Ordinal 5 is the last column in this class; a new column would take the next free
        // ordinal.
        return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
      }
      set
      {
        _c1DataRow.SetFieldValue(5, value);
      }
    }

    public bool IsWeekPatternKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(5);
    }

    public void SetWeekPatternKeyNull()
    {
      _c1DataRow.SetFieldValueNull(5);
    }

    //--------------------------------------

    public static string FieldNameWeekPatternKey
    {
      get
      {
        return "WeekPatternKey";
      }
    }

    //--------------------------------------

    public ReadingPlansRow GetReadingPlansRow()
    {
      // The relation literal matches the one in ReadingPlansRow.GetReadingPlanDaysRows, so it
      // walks the same relation upward. It returns null when no plan row is the parent.
      C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ReadingPlans - ReadingPlanDays");
      if ((parentRow == null))
        return null;
      return new ReadingPlansRow(parentRow);
    }

    //--------------------------------------

    public ReadingPlanTimingRow[] GetReadingPlanTimingRows()
    {
      // The relation literal is repeated in RelationNameReadingPlanDays___ReadingPlanTiming and in
      // ReadingPlanTimingRow.GetReadingPlanDaysRow. Zero children produce an empty array.
      C1.Data.C1DataRow[] fkRows = _c1DataRow.GetChildRows("ReadingPlanDays - ReadingPlanTiming");
      int fkRowsLength = fkRows.Length;
      // The count cannot be negative, so checked((uint)…) never throws here.
      ReadingPlanTimingRow[] rows = new ReadingPlanTimingRow[checked((uint)fkRowsLength)];
      for (int i = 0; (i < fkRowsLength); i = (i + 1))
      {
        rows[i] = new ReadingPlanTimingRow(fkRows[i]);
      }
      return rows;
    }

    public static string RelationNameReadingPlanDays___ReadingPlanTiming
    {
      get
      {
        return "ReadingPlanDays - ReadingPlanTiming";
      }
    }

    //--------------------------------------

    public ReadPlan_Day_InfoRow[] GetReadPlan_Day_InfoRows()
    {
      // Same child pattern over ReadPlan_Day_Info. Every element is wrapped without a rowset
      // check.
      C1.Data.C1DataRow[] fkRows = _c1DataRow.GetChildRows("ReadingPlanDays - ReadPlan_Day_Info");
      int fkRowsLength = fkRows.Length;
      ReadPlan_Day_InfoRow[] rows = new ReadPlan_Day_InfoRow[checked((uint)fkRowsLength)];
      for (int i = 0; (i < fkRowsLength); i = (i + 1))
      {
        rows[i] = new ReadPlan_Day_InfoRow(fkRows[i]);
      }
      return rows;
    }

    public static string RelationNameReadingPlanDays___ReadPlan_Day_Info
    {
      get
      {
        return "ReadingPlanDays - ReadPlan_Day_Info";
      }
    }
  }
}


namespace dl_readingtypes.DataObjects.ds_ReadingPlans
{
  /// <summary>
  /// Provides properties for accessing the data within the ReadPlan_ReadingTiming view row.
  /// </summary>
  public class ReadPlan_ReadingTimingRow
  {
    /// <summary>
    /// The wrapped view row; this class has no relation methods, only columns.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    internal ReadPlan_ReadingTimingRow( C1.Data.C1DataRow c1DataRow)
    {
      _c1DataRow = c1DataRow;
    }

    /// <summary>
    /// Returns null for a null row or one that CheckFullRowsetName does not confirm as
    /// ("ds_ReadingPlans", "ReadPlan_ReadingTiming").
    /// </summary>
    public static ReadPlan_ReadingTimingRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (c1DataRow == null ||
          !c1DataRow.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_ReadingTiming"))
        return null;
      return new ReadPlan_ReadingTimingRow(c1DataRow);
    }

    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    //--------------------------------------
    // ReadPlan_ReadingTiming Data View Name
    //--------------------------------------
    public static string TableViewName
    {
      get
      {
        return "ReadPlan_ReadingTiming";
      }
    }

    //--------------------------------------

    public int ReadingTimingKey
    {
      get
      {
        // ReadingTimingKey sits at ordinal 0 here but at ordinal 2 in ReadingPlanTimingRow, so the
        // two classes cannot share index constants.
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsReadingTimingKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetReadingTimingKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    //--------------------------------------

    public static string FieldNameReadingTimingKey
    {
      get
      {
        return "ReadingTimingKey";
      }
    }

    //--------------------------------------

    public string ReadingTimingDesc
    {
      get
      {
        // A null reference comes back as null; any non-string object at ordinal 1 throws
        // InvalidCastException.
        return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsReadingTimingDescNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetReadingTimingDescNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    //--------------------------------------

    public static string FieldNameReadingTimingDesc
    {
      get
      {
        return "ReadingTimingDesc";
      }
    }

    //--------------------------------------
  }
}


namespace dl_readingtypes.DataObjects.ds_ReadingPlans
{
  /// <summary>
  /// Provides properties for accessing the data within the Read_UOMclass view row.
  /// </summary>
  public class Read_UOMclassRow
  {
    /// <summary>
    /// The wrapped view row for this class's two columns.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    internal Read_UOMclassRow( C1.Data.C1DataRow c1DataRow)
    {
      _c1DataRow = c1DataRow;
    }

    /// <summary>
    /// Returns null for a null row or one that CheckFullRowsetName does not confirm as
    /// ("ds_ReadingPlans", "Read_UOMclass").
    /// </summary>
    public static Read_UOMclassRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (c1DataRow == null ||
          !c1DataRow.CheckFullRowsetName("ds_ReadingPlans", "Read_UOMclass"))
        return null;
      return new Read_UOMclassRow(c1DataRow);
    }

    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    //--------------------------------------
    // Read_UOMclass Data View Name
    //--------------------------------------
    public static string TableViewName
    {
      get
      {
        return "Read_UOMclass";
      }
    }

    //--------------------------------------

    public int UOMClassKey
    {
      get
      {
        // UOMClassKey is at ordinal 0 here and at ordinal 4 in ReadingPlansRow. The cast throws
        // unless a boxed int is stored.
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsUOMClassKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetUOMClassKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    //--------------------------------------

    public static string FieldNameUOMClassKey
    {
      get
      {
        return "UOMClassKey";
      }
    }

    //--------------------------------------

    public string UOMClassDesc
    {
      get
      {
        // Ordinal 1 holds the description; a null reference passes through the string cast.
        return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsUOMClassDescNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetUOMClassDescNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    //--------------------------------------

    public static string FieldNameUOMClassDesc
    {
      get
      {
        return "UOMClassDesc";
      }
    }

    //--------------------------------------
  }
}
