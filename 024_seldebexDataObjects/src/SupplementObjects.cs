/*
 * Wraps untyped C1DataRow records from six supplement-planning tables in typed classes, one class
 * per table. Each class holds a single row reference. Its properties read and write fields by
 * column position and cast them to the declared type, while paired Is...Null and Set...Null
 * methods test or clear the same position. Static FieldName, TableName and RelationName properties
 * expose the matching names as strings. Obj checks that a row belongs to the expected rowset
 * before wrapping it. The Get...Rows and Get...Row methods follow named relations to child or
 * parent rows and wrap what they find, so callers can walk from plans to days, timings and
 * supplement entries and back.
 */
using C1.Data;

namespace seldebex.DataObjects
{
    /// <summary>
    /// Typed view of one SupplementPlanDays row. The wrapper stores no field values of its own, so
    /// every read and write goes straight to the wrapped row, and two wrappers over the same row
    /// see each other's changes.
    /// </summary>
    public class SupplementPlanDaysRow
    {
      /// <summary>
      /// The only state in the class. It is set once by the constructor and never reassigned here,
      /// so a wrapper stays bound to the row it was made with.
      /// </summary>
      private C1.Data.C1DataRow _c1DataRow;
      
      /// <summary>
      /// Gives access to the underlying row for operations the typed members do not cover. Changes
      /// made through it show up in the typed properties because both use the same object.
      /// </summary>
      public C1.Data.C1DataRow Row
      {
        get { return this._c1DataRow; }
      }
      
      /// <summary>
      /// Internal, so code outside this assembly has to go through Obj. The relation methods in
      /// this file call this constructor directly and therefore skip the rowset name check that Obj
      /// applies.
      /// </summary>
      internal SupplementPlanDaysRow(C1.Data.C1DataRow dataRow) {
        this._c1DataRow = dataRow;
      }
      
      /// <summary>
      /// Returns null in two cases instead of throwing: a null argument, or a row for which
      /// CheckFullRowsetName with an empty first name and SupplementPlanDays returns false. Callers
      /// must test the result before using it.
      /// </summary>
      public static SupplementPlanDaysRow Obj(C1.Data.C1DataRow dataRow)
      {
        if (dataRow == null) return null;
        if (!dataRow.CheckFullRowsetName("", "SupplementPlanDays")) return null;
        return new SupplementPlanDaysRow(dataRow);
      }
      
      /// <summary>
      /// Reads position 0 and unboxes it to int. The cast needs the stored object to be exactly a
      /// boxed int, so a boxed long or short throws InvalidCastException even when the number would
      /// fit.
      /// </summary>
      public int SupplementPlanDayKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
        }
        set
        {
          // Boxes the int and writes it to position 0. An int cannot carry null, which is why
          // clearing the field takes the separate SetSupplementPlanDayKeyNull call.
          this._c1DataRow.SetFieldValue(0, ((object)(value)));
        }
      }
      
      /// <summary>
      /// Tests the same position 0 that the property reads. If a null value is possible, call this
      /// before reading, because an unboxing cast cannot turn a null reference into an int.
      /// </summary>
      public bool IsSupplementPlanDayKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(0);
      }
      
      public void SetSupplementPlanDayKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(0);
      }
      
      /// <summary>
      /// Gives the column name as text for callers that address fields by name, while the accessors
      /// above use position 0. The name and the position must refer to the same column.
      /// </summary>
      public static string FieldNameSupplementPlanDayKey
      {
        get { return "SupplementPlanDayKey"; }
      }
      
      /// <summary>
      /// SupplementPlanKey also appears in SupplementPlansRow, but at position 0 there. Positions
      /// are counted per table, so the same field name can sit at different indexes in different
      /// classes.
      /// </summary>
      public int SupplementPlanKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(1, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(1);
      }
      
      public void SetSupplementPlanKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(1);
      }
      
      public static string FieldNameSupplementPlanKey
      {
        get { return "SupplementPlanKey"; }
      }
      
      /// <summary>
      /// Unboxes position 2 to bool, so the stored value must be a boxed bool. A numeric 0 or 1
      /// held in that column would make the cast throw.
      /// </summary>
      public bool ActiveFlag
      {
        get
        {
          return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(2, ((object)(value)));
        }
      }
      
      public bool IsActiveFlagNull()
      {
        return this._c1DataRow.IsFieldValueNull(2);
      }
      
      public void SetActiveFlagNull()
      {
        this._c1DataRow.SetFieldValueNull(2);
      }
      
      public static string FieldNameActiveFlag
      {
        get { return "ActiveFlag"; }
      }
      
      /// <summary>
      /// Positions follow declaration order: SupplementPlanDayKey 0, SupplementPlanKey 1,
      /// ActiveFlag 2, DayNbr 3, Notes 4, WeekPatternKey 5. If the row's column order changed,
      /// these fixed indexes would read other columns.
      /// </summary>
      public int DayNbr
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(3, ((object)(value)));
        }
      }
      
      public bool IsDayNbrNull()
      {
        return this._c1DataRow.IsFieldValueNull(3);
      }
      
      public void SetDayNbrNull()
      {
        this._c1DataRow.SetFieldValueNull(3);
      }
      
      public static string FieldNameDayNbr
      {
        get { return "DayNbr"; }
      }
      
      /// <summary>
      /// The string cast behaves differently from the value-type properties. Casting a null
      /// reference to string yields null rather than throwing, although a stored object of any
      /// other type still throws InvalidCastException.
      /// </summary>
      public string Notes
      {
        get
        {
          return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(4, ((object)(value)));
        }
      }
      
      public bool IsNotesNull()
      {
        return this._c1DataRow.IsFieldValueNull(4);
      }
      
      public void SetNotesNull()
      {
        this._c1DataRow.SetFieldValueNull(4);
      }
      
      public static string FieldNameNotes
      {
        get { return "Notes"; }
      }
      
      /// <summary>
      /// Last field at position 5. It is read as int like the keys above, under the same exact
      /// boxed-type rule.
      /// </summary>
      public int WeekPatternKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(5, ((object)(value)));
        }
      }
      
      public bool IsWeekPatternKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(5);
      }
      
      public void SetWeekPatternKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(5);
      }
      
      public static string FieldNameWeekPatternKey
      {
        get { return "WeekPatternKey"; }
      }
      
      /// <summary>
      /// Holds the same text that Obj passes to CheckFullRowsetName. Obj repeats the literal
      /// instead of reading this property, so a rename must change both places.
      /// </summary>
      public static string TableName
      {
        get { return "SupplementPlanDays"; }
      }
      
      /// <summary>
      /// Fetches child rows over the relation named by the property below and wraps each one,
      /// keeping the order GetChildRows returned. An empty result gives a zero-length array; three
      /// rows give an array of length 3 whose index 0 wraps the first row returned.
      /// </summary>
      public SupPlan_DailyCostRow[] GetSupPlan_DailyCostRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanDays___SupPlan_DailyCost);
        int _n = _res.Length;
        SupPlan_DailyCostRow[] _retVal = new SupPlan_DailyCostRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupPlan_DailyCostRow(_res[_i]);
        }
        return _retVal;
      }
      
      /// <summary>
      /// Relation names follow the pattern parent table, space, hyphen, space, child table. The
      /// string goes to GetChildRows unchanged, so its spacing and spelling must match exactly.
      /// </summary>
      public static string RelationNameSupplementPlanDays___SupPlan_DailyCost
      {
        get { return "SupplementPlanDays - SupPlan_DailyCost"; }
      }
      
      /// <summary>
      /// Follows the same steps as GetSupPlan_DailyCostRows, with only the relation name and the
      /// wrapper class changed.
      /// </summary>
      public SupplementEventsRow[] GetSupplementEventsRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanDays___SupplementEvents);
        int _n = _res.Length;
        SupplementEventsRow[] _retVal = new SupplementEventsRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupplementEventsRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlanDays___SupplementEvents
      {
        get { return "SupplementPlanDays - SupplementEvents"; }
      }
      
      /// <summary>
      /// Returns SupplementPlanTimingRow wrappers. That class's GetSupplementPlanDaysRow uses a
      /// literal equal to this relation name to walk back up, so the two must be renamed together.
      /// </summary>
      public SupplementPlanTimingRow[] GetSupplementPlanTimingRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanDays___SupplementPlanTiming);
        int _n = _res.Length;
        SupplementPlanTimingRow[] _retVal = new SupplementPlanTimingRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupplementPlanTimingRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlanDays___SupplementPlanTiming
      {
        get { return "SupplementPlanDays - SupplementPlanTiming"; }
      }
      
      /// <summary>
      /// Another child list built the same way. Each wrapper is created without a rowset check, so
      /// its type depends only on the relation name.
      /// </summary>
      public SupPlan_DayInfoRow[] GetSupPlan_DayInfoRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanDays___SupPlan_DayInfo);
        int _n = _res.Length;
        SupPlan_DayInfoRow[] _retVal = new SupPlan_DayInfoRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupPlan_DayInfoRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlanDays___SupPlan_DayInfo
      {
        get { return "SupplementPlanDays - SupPlan_DayInfo"; }
      }
      
      /// <summary>
      /// Walks up to the parent plan using a literal equal to
      /// SupplementPlansRow.RelationNameSupplementPlans___SupplementPlanDays. A null parent returns
      /// null instead of a wrapper, so callers must test the result.
      /// </summary>
      public SupplementPlansRow GetSupplementPlansRow() {
        C1DataRow _res = _c1DataRow.GetParentRow("SupplementPlans - SupplementPlanDays");
        if ((_res == null)) {
          return null;
        }
        return new SupplementPlansRow(_res);
      }
    }
    
    /// <summary>
    /// Typed view of a SupplementPlans row. Its children include the SupplementPlanDaysRow records
    /// above, along with athlete, pattern and cost rows reached through the child methods below.
    /// </summary>
    public class SupplementPlansRow
    {
      private C1.Data.C1DataRow _c1DataRow;
      
      public C1.Data.C1DataRow Row
      {
        get { return this._c1DataRow; }
      }
      
      internal SupplementPlansRow(C1.Data.C1DataRow dataRow) {
        this._c1DataRow = dataRow;
      }
      
      /// <summary>
      /// Same null and rowset-name guard as SupplementPlanDaysRow.Obj, but the name checked here is
      /// SupplementPlans. Passing a row from another table can therefore yield null.
      /// </summary>
      public static SupplementPlansRow Obj(C1.Data.C1DataRow dataRow)
      {
        if (dataRow == null) return null;
        if (!dataRow.CheckFullRowsetName("", "SupplementPlans")) return null;
        return new SupplementPlansRow(dataRow);
      }
      
      /// <summary>
      /// The key sits at position 0 here, while SupplementPlanDaysRow reads a field of the same
      /// name at position 1.
      /// </summary>
      public int SupplementPlanKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(0, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(0);
      }
      
      public void SetSupplementPlanKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(0);
      }
      
      public static string FieldNameSupplementPlanKey
      {
        get { return "SupplementPlanKey"; }
      }
      
      /// <summary>
      /// This flag carries a table prefix in its name, unlike the plain ActiveFlag of the other
      /// classes, but it is read the same way as a boxed bool at position 1.
      /// </summary>
      public bool SupplementPlanActiveFlag
      {
        get
        {
          return ((bool)(this._c1DataRow.GetFieldValueNotNull(1)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(1, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanActiveFlagNull()
      {
        return this._c1DataRow.IsFieldValueNull(1);
      }
      
      public void SetSupplementPlanActiveFlagNull()
      {
        this._c1DataRow.SetFieldValueNull(1);
      }
      
      public static string FieldNameSupplementPlanActiveFlag
      {
        get { return "SupplementPlanActiveFlag"; }
      }
      
      /// <summary>
      /// The name and description at positions 2 and 3 are both string casts, so a null object
      /// reads back as null instead of throwing.
      /// </summary>
      public string SupplementPlanName
      {
        get
        {
          return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(2, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanNameNull()
      {
        return this._c1DataRow.IsFieldValueNull(2);
      }
      
      public void SetSupplementPlanNameNull()
      {
        this._c1DataRow.SetFieldValueNull(2);
      }
      
      public static string FieldNameSupplementPlanName
      {
        get { return "SupplementPlanName"; }
      }
      
      public string SupplementPlanDesc
      {
        get
        {
          return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(3, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanDescNull()
      {
        return this._c1DataRow.IsFieldValueNull(3);
      }
      
      public void SetSupplementPlanDescNull()
      {
        this._c1DataRow.SetFieldValueNull(3);
      }
      
      public static string FieldNameSupplementPlanDesc
      {
        get { return "SupplementPlanDesc"; }
      }
      
      /// <summary>
      /// Read as int at position 4. Its column name is exposed through FieldNameWeekFrequencyKey
      /// below.
      /// </summary>
      public int WeekFrequencyKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(4, ((object)(value)));
        }
      }
      
      public bool IsWeekFrequencyKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(4);
      }
      
      public void SetWeekFrequencyKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(4);
      }
      
      public static string FieldNameWeekFrequencyKey
      {
        get { return "WeekFrequencyKey"; }
      }
      
      public static string TableName
      {
        get { return "SupplementPlans"; }
      }
      
      /// <summary>
      /// Wraps each child in AthleteSupplementPlansRow through that class's constructor. The result
      /// array has one entry per child row, with no filtering.
      /// </summary>
      public AthleteSupplementPlansRow[] GetAthleteSupplementPlansRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlans___AthleteSupplementPlans);
        int _n = _res.Length;
        AthleteSupplementPlansRow[] _retVal = new AthleteSupplementPlansRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new AthleteSupplementPlansRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlans___AthleteSupplementPlans
      {
        get { return "SupplementPlans - AthleteSupplementPlans"; }
      }
      
      public SupPlan_PatternRow[] GetSupPlan_PatternRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlans___SupPlan_Pattern);
        int _n = _res.Length;
        SupPlan_PatternRow[] _retVal = new SupPlan_PatternRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupPlan_PatternRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlans___SupPlan_Pattern
      {
        get { return "SupplementPlans - SupPlan_Pattern"; }
      }
      
      public SupPlan_PlanCostRow[] GetSupPlan_PlanCostRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlans___SupPlan_PlanCost);
        int _n = _res.Length;
        SupPlan_PlanCostRow[] _retVal = new SupPlan_PlanCostRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupPlan_PlanCostRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlans___SupPlan_PlanCost
      {
        get { return "SupplementPlans - SupPlan_PlanCost"; }
      }
      
      /// <summary>
      /// The reverse of SupplementPlanDaysRow.GetSupplementPlansRow. Both sides use the text
      /// SupplementPlans - SupplementPlanDays, one through the property below and the other through
      /// a literal.
      /// </summary>
      public SupplementPlanDaysRow[] GetSupplementPlanDaysRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlans___SupplementPlanDays);
        int _n = _res.Length;
        SupplementPlanDaysRow[] _retVal = new SupplementPlanDaysRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupplementPlanDaysRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlans___SupplementPlanDays
      {
        get { return "SupplementPlans - SupplementPlanDays"; }
      }
    }
    
    /// <summary>
    /// Typed view of a SupplementPlanSup row. It has two parents, reached through
    /// GetSupplementPlanTimingRow and GetSupplementsRow, and one child list of intake rows.
    /// </summary>
    public class SupplementPlanSupRow
    {
      private C1.Data.C1DataRow _c1DataRow;
      
      public C1.Data.C1DataRow Row
      {
        get { return this._c1DataRow; }
      }
      
      internal SupplementPlanSupRow(C1.Data.C1DataRow dataRow) {
        this._c1DataRow = dataRow;
      }
      
      /// <summary>
      /// Guard as in the other Obj methods. A null argument or a failed SupplementPlanSup name
      /// check returns null.
      /// </summary>
      public static SupplementPlanSupRow Obj(C1.Data.C1DataRow dataRow)
      {
        if (dataRow == null) return null;
        if (!dataRow.CheckFullRowsetName("", "SupplementPlanSup")) return null;
        return new SupplementPlanSupRow(dataRow);
      }
      
      public int SupplementPlanSupKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(0, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanSupKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(0);
      }
      
      public void SetSupplementPlanSupKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(0);
      }
      
      public static string FieldNameSupplementPlanSupKey
      {
        get { return "SupplementPlanSupKey"; }
      }
      
      /// <summary>
      /// Position 1 holds a field named like position 0 of SupplementPlanTimingRow. The indexes are
      /// per table and must not be copied between classes.
      /// </summary>
      public int SupplementPlanTimingKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(1, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanTimingKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(1);
      }
      
      public void SetSupplementPlanTimingKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(1);
      }
      
      public static string FieldNameSupplementPlanTimingKey
      {
        get { return "SupplementPlanTimingKey"; }
      }
      
      /// <summary>
      /// Also read as int, at position 2. Its value shares a name with
      /// SupplementPurposesRow.SupplementKey.
      /// </summary>
      public int SupplementKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(2, ((object)(value)));
        }
      }
      
      public bool IsSupplementKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(2);
      }
      
      public void SetSupplementKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(2);
      }
      
      public static string FieldNameSupplementKey
      {
        get { return "SupplementKey"; }
      }
      
      public bool ActiveFlag
      {
        get
        {
          return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(3, ((object)(value)));
        }
      }
      
      public bool IsActiveFlagNull()
      {
        return this._c1DataRow.IsFieldValueNull(3);
      }
      
      public void SetActiveFlagNull()
      {
        this._c1DataRow.SetFieldValueNull(3);
      }
      
      public static string FieldNameActiveFlag
      {
        get { return "ActiveFlag"; }
      }
      
      public string Notes
      {
        get
        {
          return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(4, ((object)(value)));
        }
      }
      
      public bool IsNotesNull()
      {
        return this._c1DataRow.IsFieldValueNull(4);
      }
      
      public void SetNotesNull()
      {
        this._c1DataRow.SetFieldValueNull(4);
      }
      
      public static string FieldNameNotes
      {
        get { return "Notes"; }
      }
      
      /// <summary>
      /// The only float in the file. The cast needs a boxed Single, so a column stored as double or
      /// decimal throws InvalidCastException on read; for example, a boxed 2.5 double fails even
      /// though 2.5f is representable.
      /// </summary>
      public float Dose
      {
        get
        {
          return ((float)(this._c1DataRow.GetFieldValueNotNull(5)));
        }
        set
        {
          // Boxes the float as Single, so every value written through this setter has the exact
          // type the getter expects.
          this._c1DataRow.SetFieldValue(5, ((object)(value)));
        }
      }
      
      public bool IsDoseNull()
      {
        return this._c1DataRow.IsFieldValueNull(5);
      }
      
      public void SetDoseNull()
      {
        this._c1DataRow.SetFieldValueNull(5);
      }
      
      public static string FieldNameDose
      {
        get { return "Dose"; }
      }
      
      public static string TableName
      {
        get { return "SupplementPlanSup"; }
      }
      
      /// <summary>
      /// Builds intake wrappers from this row's children in the order GetChildRows gives. A row
      /// with no children yields an empty array.
      /// </summary>
      public SupplementEventIntakeRow[] GetSupplementEventIntakeRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanSup___SupplementEventIntake);
        int _n = _res.Length;
        SupplementEventIntakeRow[] _retVal = new SupplementEventIntakeRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupplementEventIntakeRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlanSup___SupplementEventIntake
      {
        get { return "SupplementPlanSup - SupplementEventIntake"; }
      }
      
      /// <summary>
      /// The literal equals
      /// SupplementPlanTimingRow.RelationNameSupplementPlanTiming___SupplementPlanSup. A missing
      /// parent gives null.
      /// </summary>
      public SupplementPlanTimingRow GetSupplementPlanTimingRow() {
        C1DataRow _res = _c1DataRow.GetParentRow("SupplementPlanTiming - SupplementPlanSup");
        if ((_res == null)) {
          return null;
        }
        return new SupplementPlanTimingRow(_res);
      }
      
      /// <summary>
      /// Second parent lookup, through the Supplements - SupplementPlanSup relation. It returns
      /// null when GetParentRow returns null.
      /// </summary>
      public SupplementsRow GetSupplementsRow() {
        C1DataRow _res = _c1DataRow.GetParentRow("Supplements - SupplementPlanSup");
        if ((_res == null)) {
          return null;
        }
        return new SupplementsRow(_res);
      }
    }
    
    /// <summary>
    /// Typed view of a SupplementPlanTiming row. It is a child of SupplementPlanDaysRow and the
    /// parent of SupplementPlanSupRow and three other child lists.
    /// </summary>
    public class SupplementPlanTimingRow
    {
      private C1.Data.C1DataRow _c1DataRow;
      
      public C1.Data.C1DataRow Row
      {
        get { return this._c1DataRow; }
      }
      
      internal SupplementPlanTimingRow(C1.Data.C1DataRow dataRow) {
        this._c1DataRow = dataRow;
      }
      
      /// <summary>
      /// Applies the SupplementPlanTiming rowset name check. The relation methods that build this
      /// class skip that check.
      /// </summary>
      public static SupplementPlanTimingRow Obj(C1.Data.C1DataRow dataRow)
      {
        if (dataRow == null) return null;
        if (!dataRow.CheckFullRowsetName("", "SupplementPlanTiming")) return null;
        return new SupplementPlanTimingRow(dataRow);
      }
      
      public int SupplementPlanTimingKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(0, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanTimingKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(0);
      }
      
      public void SetSupplementPlanTimingKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(0);
      }
      
      public static string FieldNameSupplementPlanTimingKey
      {
        get { return "SupplementPlanTimingKey"; }
      }
      
      /// <summary>
      /// The day key sits at position 1 here but at position 0 in SupplementPlanDaysRow.
      /// </summary>
      public int SupplementPlanDayKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(1, ((object)(value)));
        }
      }
      
      public bool IsSupplementPlanDayKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(1);
      }
      
      public void SetSupplementPlanDayKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(1);
      }
      
      public static string FieldNameSupplementPlanDayKey
      {
        get { return "SupplementPlanDayKey"; }
      }
      
      public bool ActiveFlag
      {
        get
        {
          return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(2, ((object)(value)));
        }
      }
      
      public bool IsActiveFlagNull()
      {
        return this._c1DataRow.IsFieldValueNull(2);
      }
      
      public void SetActiveFlagNull()
      {
        this._c1DataRow.SetFieldValueNull(2);
      }
      
      public static string FieldNameActiveFlag
      {
        get { return "ActiveFlag"; }
      }
      
      public string Notes
      {
        get
        {
          return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(3, ((object)(value)));
        }
      }
      
      public bool IsNotesNull()
      {
        return this._c1DataRow.IsFieldValueNull(3);
      }
      
      public void SetNotesNull()
      {
        this._c1DataRow.SetFieldValueNull(3);
      }
      
      public static string FieldNameNotes
      {
        get { return "Notes"; }
      }
      
      /// <summary>
      /// TimingKey and MealTimingKey at positions 4 and 5 are both unboxed as int. If their
      /// positions were swapped, both would still read without error but return each other's
      /// values.
      /// </summary>
      public int TimingKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(4, ((object)(value)));
        }
      }
      
      public bool IsTimingKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(4);
      }
      
      public void SetTimingKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(4);
      }
      
      public static string FieldNameTimingKey
      {
        get { return "TimingKey"; }
      }
      
      public int MealTimingKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(5, ((object)(value)));
        }
      }
      
      public bool IsMealTimingKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(5);
      }
      
      public void SetMealTimingKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(5);
      }
      
      public static string FieldNameMealTimingKey
      {
        get { return "MealTimingKey"; }
      }
      
      public static string TableName
      {
        get { return "SupplementPlanTiming"; }
      }
      
      /// <summary>
      /// Uses a literal equal to
      /// SupplementPlanDaysRow.RelationNameSupplementPlanDays___SupplementPlanTiming to climb to
      /// the day row. It returns null when there is no parent.
      /// </summary>
      public SupplementPlanDaysRow GetSupplementPlanDaysRow() {
        C1DataRow _res = _c1DataRow.GetParentRow("SupplementPlanDays - SupplementPlanTiming");
        if ((_res == null)) {
          return null;
        }
        return new SupplementPlanDaysRow(_res);
      }
      
      /// <summary>
      /// Same wrap-each-child loop as the other child methods, over the relation named by the
      /// property below.
      /// </summary>
      public SupplementEventTimingRow[] GetSupplementEventTimingRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanTiming___SupplementEventTiming);
        int _n = _res.Length;
        SupplementEventTimingRow[] _retVal = new SupplementEventTimingRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupplementEventTimingRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlanTiming___SupplementEventTiming
      {
        get { return "SupplementPlanTiming - SupplementEventTiming"; }
      }
      
      /// <summary>
      /// The reverse of SupplementPlanSupRow.GetSupplementPlanTimingRow. Both use the text
      /// SupplementPlanTiming - SupplementPlanSup.
      /// </summary>
      public SupplementPlanSupRow[] GetSupplementPlanSupRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanTiming___SupplementPlanSup);
        int _n = _res.Length;
        SupplementPlanSupRow[] _retVal = new SupplementPlanSupRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupplementPlanSupRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlanTiming___SupplementPlanSup
      {
        get { return "SupplementPlanTiming - SupplementPlanSup"; }
      }
      
      /// <summary>
      /// The relation name repeats SupplementPlanTiming on both sides, yet the children are wrapped
      /// as Supl_Timing_InfoRow. The method name and the relation property name differ, so search
      /// for both when renaming.
      /// </summary>
      public Supl_Timing_InfoRow[] GetSupl_Timing_InfoRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanTiming___SupplementPlanTiming);
        int _n = _res.Length;
        Supl_Timing_InfoRow[] _retVal = new Supl_Timing_InfoRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new Supl_Timing_InfoRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlanTiming___SupplementPlanTiming
      {
        get { return "SupplementPlanTiming - SupplementPlanTiming"; }
      }
      
      /// <summary>
      /// Wraps children of the SupplementPlanTiming - SupPlan_TimingInfo relation in order. An
      /// empty result gives an empty array.
      /// </summary>
      public SupPlan_TimingInfoRow[] GetSupPlan_TimingInfoRows() {
        C1DataRow[] _res = _c1DataRow.GetChildRows(RelationNameSupplementPlanTiming___SupPlan_TimingInfo);
        int _n = _res.Length;
        SupPlan_TimingInfoRow[] _retVal = new SupPlan_TimingInfoRow[_n];
        for (int _i = 0; _i < _n; _i++) {
          _retVal[_i] = new SupPlan_TimingInfoRow(_res[_i]);
        }
        return _retVal;
      }
      
      public static string RelationNameSupplementPlanTiming___SupPlan_TimingInfo
      {
        get { return "SupplementPlanTiming - SupPlan_TimingInfo"; }
      }
    }
    
    /// <summary>
    /// Typed view of a SupplementPurposes row, holding two int keys and a notes string. Its one
    /// navigation method climbs to the supplement parent.
    /// </summary>
    public class SupplementPurposesRow
    {
      private C1.Data.C1DataRow _c1DataRow;
      
      public C1.Data.C1DataRow Row
      {
        get { return this._c1DataRow; }
      }
      
      internal SupplementPurposesRow(C1.Data.C1DataRow dataRow) {
        this._c1DataRow = dataRow;
      }
      
      /// <summary>
      /// A null argument or a failed SupplementPurposes name check returns null rather than a
      /// wrapper.
      /// </summary>
      public static SupplementPurposesRow Obj(C1.Data.C1DataRow dataRow)
      {
        if (dataRow == null) return null;
        if (!dataRow.CheckFullRowsetName("", "SupplementPurposes")) return null;
        return new SupplementPurposesRow(dataRow);
      }
      
      public int SupplementPurposeKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(0, ((object)(value)));
        }
      }
      
      public bool IsSupplementPurposeKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(0);
      }
      
      public void SetSupplementPurposeKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(0);
      }
      
      public static string FieldNameSupplementPurposeKey
      {
        get { return "SupplementPurposeKey"; }
      }
      
      /// <summary>
      /// Notes sit at position 1 here, not at the end as in the other classes. Index positions
      /// cannot be assumed from one class to the next.
      /// </summary>
      public string SupplementPurposeNotes
      {
        get
        {
          return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(1, ((object)(value)));
        }
      }
      
      public bool IsSupplementPurposeNotesNull()
      {
        return this._c1DataRow.IsFieldValueNull(1);
      }
      
      public void SetSupplementPurposeNotesNull()
      {
        this._c1DataRow.SetFieldValueNull(1);
      }
      
      public static string FieldNameSupplementPurposeNotes
      {
        get { return "SupplementPurposeNotes"; }
      }
      
      public int SupplementKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(2, ((object)(value)));
        }
      }
      
      public bool IsSupplementKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(2);
      }
      
      public void SetSupplementKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(2);
      }
      
      public static string FieldNameSupplementKey
      {
        get { return "SupplementKey"; }
      }
      
      /// <summary>
      /// Read as int at position 3. No method in this class follows this key to another row.
      /// </summary>
      public int PurposeKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(3, ((object)(value)));
        }
      }
      
      public bool IsPurposeKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(3);
      }
      
      public void SetPurposeKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(3);
      }
      
      public static string FieldNamePurposeKey
      {
        get { return "PurposeKey"; }
      }
      
      public static string TableName
      {
        get { return "SupplementPurposes"; }
      }
      
      /// <summary>
      /// Parent lookup through the Supplements - SupplementPurposes literal. It returns null when
      /// GetParentRow gives no row.
      /// </summary>
      public SupplementsRow GetSupplementsRow() {
        C1DataRow _res = _c1DataRow.GetParentRow("Supplements - SupplementPurposes");
        if ((_res == null)) {
          return null;
        }
        return new SupplementsRow(_res);
      }
    }
    
    /// <summary>
    /// Typed view of a SupplementRelations row, which holds two supplement keys, a flag and notes.
    /// </summary>
    public class SupplementRelationsRow
    {
      private C1.Data.C1DataRow _c1DataRow;
      
      public C1.Data.C1DataRow Row
      {
        get { return this._c1DataRow; }
      }
      
      internal SupplementRelationsRow(C1.Data.C1DataRow dataRow) {
        this._c1DataRow = dataRow;
      }
      
      /// <summary>
      /// The same guard pattern again: null in, or a rowset name other than SupplementRelations,
      /// gives null out.
      /// </summary>
      public static SupplementRelationsRow Obj(C1.Data.C1DataRow dataRow)
      {
        if (dataRow == null) return null;
        if (!dataRow.CheckFullRowsetName("", "SupplementRelations")) return null;
        return new SupplementRelationsRow(dataRow);
      }
      
      /// <summary>
      /// The key name is abbreviated to Suppl, so FieldNameSupplRelationKey returns that spelling,
      /// not SupplementRelationKey.
      /// </summary>
      public int SupplRelationKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(0, ((object)(value)));
        }
      }
      
      public bool IsSupplRelationKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(0);
      }
      
      public void SetSupplRelationKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(0);
      }
      
      public static string FieldNameSupplRelationKey
      {
        get { return "SupplRelationKey"; }
      }
      
      public bool ActiveFlag
      {
        get
        {
          return ((bool)(this._c1DataRow.GetFieldValueNotNull(1)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(1, ((object)(value)));
        }
      }
      
      public bool IsActiveFlagNull()
      {
        return this._c1DataRow.IsFieldValueNull(1);
      }
      
      public void SetActiveFlagNull()
      {
        this._c1DataRow.SetFieldValueNull(1);
      }
      
      public static string FieldNameActiveFlag
      {
        get { return "ActiveFlag"; }
      }
      
      /// <summary>
      /// Source and related keys are both ints, at positions 2 and 3. Swapping those indexes would
      /// exchange the two values silently, because both unbox to int without error.
      /// </summary>
      public int SourceSupplementKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(2, ((object)(value)));
        }
      }
      
      public bool IsSourceSupplementKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(2);
      }
      
      public void SetSourceSupplementKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(2);
      }
      
      public static string FieldNameSourceSupplementKey
      {
        get { return "SourceSupplementKey"; }
      }
      
      /// <summary>
      /// Read from position 3. This class offers no navigation method that follows this key.
      /// </summary>
      public int RelatedSupplementKey
      {
        get
        {
          return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(3, ((object)(value)));
        }
      }
      
      public bool IsRelatedSupplementKeyNull()
      {
        return this._c1DataRow.IsFieldValueNull(3);
      }
      
      public void SetRelatedSupplementKeyNull()
      {
        this._c1DataRow.SetFieldValueNull(3);
      }
      
      public static string FieldNameRelatedSupplementKey
      {
        get { return "RelatedSupplementKey"; }
      }
      
      public string Notes
      {
        get
        {
          return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
        }
        set
        {
          this._c1DataRow.SetFieldValue(4, ((object)(value)));
        }
      }
      
      public bool IsNotesNull()
      {
        return this._c1DataRow.IsFieldValueNull(4);
      }
      
      public void SetNotesNull()
      {
        this._c1DataRow.SetFieldValueNull(4);
      }
      
      public static string FieldNameNotes
      {
        get { return "Notes"; }
      }
      
      public static string TableName
      {
        get { return "SupplementRelations"; }
      }
      
      /// <summary>
      /// The only parent method in this class. It follows the Supplements - SupplementRelations
      /// relation and returns null when there is no parent row.
      /// </summary>
      public SupplementsRow GetSupplementsRow() {
        C1DataRow _res = _c1DataRow.GetParentRow("Supplements - SupplementRelations");
        if ((_res == null)) {
          return null;
        }
        return new SupplementsRow(_res);
      }
    }
}
