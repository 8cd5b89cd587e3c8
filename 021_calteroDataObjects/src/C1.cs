/*
 * Wraps untyped C1.Data rows in typed classes, one for each of the Research_data_Readings,
 * Research_data_workoutpower, Research_data_supplement and Research_data_drugs rowsets. Each
 * wrapper holds one C1DataRow and exposes every column as a typed property that reads and writes
 * the row by fixed column position. Each column also gets a pair of methods that test or store
 * null, and a static string holding the column's name. Callers get a wrapper from the static Obj
 * factory, which turns away rows of any other rowset. From a wrapper they can reach the parent
 * Research_Ath_info row through a named relation. The wrappers keep no state beyond the row
 * reference, so every read and write goes straight to the underlying row.
 */
using System;
using System.Diagnostics;
using C1.Data;

/// <summary>
/// Declares nothing but an empty constructor, so creating an instance has no effect on the row
/// wrappers below.
/// </summary>
public class C1DataObjectsAssemblyManager
{
    /// <summary>
    /// DebuggerStepThrough makes the debugger step over this body instead of into it. The same
    /// attribute marks the factories, the null helpers and the parent lookups below.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public C1DataObjectsAssemblyManager()
    {
    }
}

namespace caltero.DataObjects
{
  /// <summary>
  /// Typed view over one row of the Research_data_Readings rowset, with eleven columns at positions
  /// 0 to 10. Each accessor addresses its column by number, not by name. If the rowset's column
  /// order changes, these positions must change with it, or properties silently read the wrong
  /// column.
  /// </summary>
  public class Research_data_ReadingsRow
  {
    /// <summary>
    /// The one row this wrapper stands for. Two wrappers built over the same row object read and
    /// write the same data, so a change through one shows in the other.
    /// </summary>
    private C1DataRow _c1DataRow;

    /// <summary>
    /// Internal, so code outside the assembly must use Obj, which checks the rowset. This
    /// constructor does no check: a null row is stored as is, and any later accessor then throws
    /// NullReferenceException.
    /// </summary>
    internal Research_data_ReadingsRow(C1DataRow dr)
    {
      _c1DataRow = dr;
    }

    /// <summary>
    /// Returns a wrapper only when the row belongs to Research_data_Readings. A null row gives
    /// null, and a row from another rowset also gives null rather than an exception, so callers
    /// must check the result before use.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public static Research_data_ReadingsRow Obj(C1DataRow dr)
    {
      // The null test comes first because the rowset check below calls a method on dr and would
      // throw on null.
      if (dr == null)
      {
        return null;
      }
      // Only a true result from the rowset-name check leads to a wrapper. Any other rowset, for
      // example a workoutpower row, falls to the else branch and yields null.
      if (dr.CheckFullRowsetName(@"", @"Research_data_Readings"))
      {
        return new Research_data_ReadingsRow(dr);
      }
      else
      {
        return null;
      }
    }

    /// <summary>
    /// Hands out the wrapped row itself, for operations the typed members do not cover. Values set
    /// through it are what the typed properties then read.
    /// </summary>
    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    /// <summary>
    /// Static, so the table name is available without any row. It must stay equal to the name Obj
    /// checks against, or Obj would refuse every row of this table.
    /// </summary>
    public static string TableName
    {
      get
      {
        return @"Research_data_Readings";
      }
    }

    /// <summary>
    /// Column 0. The getter unboxes the returned object with an (int) cast, which works only if the
    /// stored object is exactly an Int32. A boxed Int64 holding 5 throws InvalidCastException
    /// instead of giving 5.
    /// </summary>
    public int AthleteKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        // The setter boxes the int and stores it at position 0, with no range check here. An int
        // cannot carry null, so clearing the column goes through SetAthleteKeyNull.
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    /// <summary>
    /// Tests position 0 for null without going through the int cast, so callers can check it before
    /// reading AthleteKey.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAthleteKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    /// <summary>
    /// Stores null at position 0, which the int-typed setter above cannot express.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAthleteKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    /// <summary>
    /// The column's name as text, for lookups by name; it names the same column that AthleteKey
    /// reaches by position 0.
    /// </summary>
    public static string FieldNameAthleteKey
    {
      get
      {
        return @"AthleteKey";
      }
    }

    /// <summary>
    /// Column 1, read with the same exact-Int32 unboxing rule as AthleteKey.
    /// </summary>
    public int ReadingEventKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReadingEventKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReadingEventKeyNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameReadingEventKey
    {
      get
      {
        return @"ReadingEventKey";
      }
    }

    /// <summary>
    /// Column 2, also unboxed as Int32.
    /// </summary>
    public int ReadingEventTakenKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReadingEventTakenKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReadingEventTakenKeyNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    public static string FieldNameReadingEventTakenKey
    {
      get
      {
        return @"ReadingEventTakenKey";
      }
    }

    /// <summary>
    /// Column 3, cast to string. A string cast on a null reference gives null without throwing, but
    /// a stored object of any other type throws InvalidCastException.
    /// </summary>
    public string AthleteName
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

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAthleteNameNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAthleteNameNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    public static string FieldNameAthleteName
    {
      get
      {
        return @"AthleteName";
      }
    }

    /// <summary>
    /// Column 4, a string column with the same cast rule as AthleteName.
    /// </summary>
    public string ReadingPlanName
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        _c1DataRow.SetFieldValue(4, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReadingPlanNameNull()
    {
      return _c1DataRow.IsFieldValueNull(4);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReadingPlanNameNull()
    {
      _c1DataRow.SetFieldValueNull(4);
    }

    public static string FieldNameReadingPlanName
    {
      get
      {
        return @"ReadingPlanName";
      }
    }

    /// <summary>
    /// Column 5, a string column.
    /// </summary>
    public string ReadingTimingDesc
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
      }
      set
      {
        _c1DataRow.SetFieldValue(5, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReadingTimingDescNull()
    {
      return _c1DataRow.IsFieldValueNull(5);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReadingTimingDescNull()
    {
      _c1DataRow.SetFieldValueNull(5);
    }

    public static string FieldNameReadingTimingDesc
    {
      get
      {
        return @"ReadingTimingDesc";
      }
    }

    /// <summary>
    /// Column 6, a string column.
    /// </summary>
    public string ReadingTypeDesc
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
      }
      set
      {
        _c1DataRow.SetFieldValue(6, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReadingTypeDescNull()
    {
      return _c1DataRow.IsFieldValueNull(6);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReadingTypeDescNull()
    {
      _c1DataRow.SetFieldValueNull(6);
    }

    public static string FieldNameReadingTypeDesc
    {
      get
      {
        return @"ReadingTypeDesc";
      }
    }

    /// <summary>
    /// Column 7, unboxed as DateTime, so the column must hold a DateTime object. A stored date text
    /// such as a string throws InvalidCastException rather than being parsed.
    /// </summary>
    public System.DateTime Reading_Date_From
    {
      get
      {
        return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(7)));
      }
      set
      {
        _c1DataRow.SetFieldValue(7, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReading_Date_FromNull()
    {
      return _c1DataRow.IsFieldValueNull(7);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReading_Date_FromNull()
    {
      _c1DataRow.SetFieldValueNull(7);
    }

    /// <summary>
    /// The name is "Reading Date From" with spaces, while the property uses underscores. Name-based
    /// lookups must use this string, not the property name.
    /// </summary>
    public static string FieldNameReading_Date_From
    {
      get
      {
        return @"Reading Date From";
      }
    }

    /// <summary>
    /// Column 8, unboxed as DateTime like Reading_Date_From.
    /// </summary>
    public System.DateTime Reading_Date_To
    {
      get
      {
        return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(8)));
      }
      set
      {
        _c1DataRow.SetFieldValue(8, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReading_Date_ToNull()
    {
      return _c1DataRow.IsFieldValueNull(8);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReading_Date_ToNull()
    {
      _c1DataRow.SetFieldValueNull(8);
    }

    /// <summary>
    /// Spelled with spaces, like the From name above.
    /// </summary>
    public static string FieldNameReading_Date_To
    {
      get
      {
        return @"Reading Date To";
      }
    }

    /// <summary>
    /// Column 9, unboxed as decimal. Unboxing does not convert between numeric types, so a boxed
    /// double 1.5 stored here throws InvalidCastException instead of reading as 1.5m.
    /// </summary>
    public decimal ReadingValue
    {
      get
      {
        return ((decimal)(_c1DataRow.GetFieldValueNotNull(9)));
      }
      set
      {
        _c1DataRow.SetFieldValue(9, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReadingValueNull()
    {
      return _c1DataRow.IsFieldValueNull(9);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReadingValueNull()
    {
      _c1DataRow.SetFieldValueNull(9);
    }

    public static string FieldNameReadingValue
    {
      get
      {
        return @"ReadingValue";
      }
    }

    /// <summary>
    /// Column 10, the last position in this rowset, unboxed as Int32.
    /// </summary>
    public int ReadingTypeKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(10)));
      }
      set
      {
        _c1DataRow.SetFieldValue(10, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsReadingTypeKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(10);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetReadingTypeKeyNull()
    {
      _c1DataRow.SetFieldValueNull(10);
    }

    public static string FieldNameReadingTypeKey
    {
      get
      {
        return @"ReadingTypeKey";
      }
    }

    /// <summary>
    /// Follows the relation named "Research_Ath_info - Research_data_Readings" to this row's
    /// parent. It returns null when GetParentRow gives null, and otherwise a new
    /// Research_Ath_infoRow over the parent. No rowset check is made here before the wrapper is
    /// built, and each call creates a fresh wrapper object.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public Research_Ath_infoRow GetResearch_Ath_infoRow()
    {
      // The relation is looked up by this exact text, so renaming the relation means changing the
      // string here too.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow(@"Research_Ath_info - Research_data_Readings");
      if (dr == null)
      {
        return null;
      }
      else
      {
        return new Research_Ath_infoRow(dr);
      }
    }
  }

  /// <summary>
  /// Typed view over one Research_data_workoutpower row, with thirteen columns at positions 0 to
  /// 12. It is built the same way as the readings wrapper: Obj checks the rowset, and each property
  /// goes by column number.
  /// </summary>
  public class Research_data_workoutpowerRow
  {
    /// <summary>
    /// The wrapped row; all accessors below work on it directly.
    /// </summary>
    private C1DataRow _c1DataRow;

    internal Research_data_workoutpowerRow(C1DataRow dr)
    {
      _c1DataRow = dr;
    }

    /// <summary>
    /// Gives null for a null row or for a row from another rowset, and a wrapper only for
    /// Research_data_workoutpower rows.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public static Research_data_workoutpowerRow Obj(C1DataRow dr)
    {
      // Checked before the rowset test, which would otherwise call a method on null.
      if (dr == null)
      {
        return null;
      }
      if (dr.CheckFullRowsetName(@"", @"Research_data_workoutpower"))
      {
        return new Research_data_workoutpowerRow(dr);
      }
      else
      {
        return null;
      }
    }

    /// <summary>
    /// Returns the underlying row, whose changes the typed properties reflect.
    /// </summary>
    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    /// <summary>
    /// Must match the name passed to CheckFullRowsetName in Obj.
    /// </summary>
    public static string TableName
    {
      get
      {
        return @"Research_data_workoutpower";
      }
    }

    /// <summary>
    /// Column 0. The name matches the readings wrapper's AthleteKey, but the two classes share no
    /// code, so a change to one does not reach the other.
    /// </summary>
    public int AthleteKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAthleteKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAthleteKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameAthleteKey
    {
      get
      {
        return @"AthleteKey";
      }
    }

    /// <summary>
    /// Column 1, unboxed as Int32.
    /// </summary>
    public int WOEventKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsWOEventKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetWOEventKeyNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameWOEventKey
    {
      get
      {
        return @"WOEventKey";
      }
    }

    /// <summary>
    /// Column 2. Here AthleteName sits at position 2, while in the readings wrapper it sits at 3,
    /// so positions cannot be copied between classes.
    /// </summary>
    public string AthleteName
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAthleteNameNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAthleteNameNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    public static string FieldNameAthleteName
    {
      get
      {
        return @"AthleteName";
      }
    }

    /// <summary>
    /// Column 3, read as int. This sum must arrive as a boxed Int32; a boxed Int64 or decimal total
    /// throws InvalidCastException on read.
    /// </summary>
    public int Sum_Load
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        _c1DataRow.SetFieldValue(3, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSum_LoadNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSum_LoadNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    public static string FieldNameSum_Load
    {
      get
      {
        return @"Sum_Load";
      }
    }

    /// <summary>
    /// Column 4, same exact-Int32 rule.
    /// </summary>
    public int Sum_Reps
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        _c1DataRow.SetFieldValue(4, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSum_RepsNull()
    {
      return _c1DataRow.IsFieldValueNull(4);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSum_RepsNull()
    {
      _c1DataRow.SetFieldValueNull(4);
    }

    public static string FieldNameSum_Reps
    {
      get
      {
        return @"Sum_Reps";
      }
    }

    /// <summary>
    /// Column 5, same exact-Int32 rule.
    /// </summary>
    public int Sum_WorkVolume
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

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSum_WorkVolumeNull()
    {
      return _c1DataRow.IsFieldValueNull(5);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSum_WorkVolumeNull()
    {
      _c1DataRow.SetFieldValueNull(5);
    }

    public static string FieldNameSum_WorkVolume
    {
      get
      {
        return @"Sum_WorkVolume";
      }
    }

    /// <summary>
    /// Column 6, read as int. An average stored as a boxed double, such as 42.5, throws instead of
    /// being rounded.
    /// </summary>
    public int Avg_Rest
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(6)));
      }
      set
      {
        _c1DataRow.SetFieldValue(6, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAvg_RestNull()
    {
      return _c1DataRow.IsFieldValueNull(6);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAvg_RestNull()
    {
      _c1DataRow.SetFieldValueNull(6);
    }

    public static string FieldNameAvg_Rest
    {
      get
      {
        return @"Avg_Rest";
      }
    }

    /// <summary>
    /// Column 7, unboxed as Int32.
    /// </summary>
    public int Avg_BPMdif
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(7)));
      }
      set
      {
        _c1DataRow.SetFieldValue(7, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAvg_BPMdifNull()
    {
      return _c1DataRow.IsFieldValueNull(7);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAvg_BPMdifNull()
    {
      _c1DataRow.SetFieldValueNull(7);
    }

    public static string FieldNameAvg_BPMdif
    {
      get
      {
        return @"Avg_BPMdif";
      }
    }

    /// <summary>
    /// Column 8, unboxed as double, so the stored object must be a Double and not a Single or
    /// decimal.
    /// </summary>
    public double Sum_Power
    {
      get
      {
        return ((double)(_c1DataRow.GetFieldValueNotNull(8)));
      }
      set
      {
        _c1DataRow.SetFieldValue(8, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSum_PowerNull()
    {
      return _c1DataRow.IsFieldValueNull(8);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSum_PowerNull()
    {
      _c1DataRow.SetFieldValueNull(8);
    }

    public static string FieldNameSum_Power
    {
      get
      {
        return @"Sum_Power";
      }
    }

    /// <summary>
    /// Column 9, unboxed as float, which needs a boxed Single. A boxed double 2.5 throws
    /// InvalidCastException, even though converting a plain double 2.5 to float would succeed.
    /// </summary>
    public float Factor
    {
      get
      {
        return ((float)(_c1DataRow.GetFieldValueNotNull(9)));
      }
      set
      {
        _c1DataRow.SetFieldValue(9, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsFactorNull()
    {
      return _c1DataRow.IsFieldValueNull(9);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetFactorNull()
    {
      _c1DataRow.SetFieldValueNull(9);
    }

    public static string FieldNameFactor
    {
      get
      {
        return @"Factor";
      }
    }

    /// <summary>
    /// Column 10, a string column with the null-passes, wrong-type-throws cast rule.
    /// </summary>
    public string WOPlanTitle
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(10)));
      }
      set
      {
        _c1DataRow.SetFieldValue(10, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsWOPlanTitleNull()
    {
      return _c1DataRow.IsFieldValueNull(10);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetWOPlanTitleNull()
    {
      _c1DataRow.SetFieldValueNull(10);
    }

    public static string FieldNameWOPlanTitle
    {
      get
      {
        return @"WOPlanTitle";
      }
    }

    /// <summary>
    /// Column 11, unboxed as DateTime.
    /// </summary>
    public System.DateTime Workout_Date_From
    {
      get
      {
        return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(11)));
      }
      set
      {
        _c1DataRow.SetFieldValue(11, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsWorkout_Date_FromNull()
    {
      return _c1DataRow.IsFieldValueNull(11);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetWorkout_Date_FromNull()
    {
      _c1DataRow.SetFieldValueNull(11);
    }

    /// <summary>
    /// Spelled "Workout Date From" with spaces, unlike the property name.
    /// </summary>
    public static string FieldNameWorkout_Date_From
    {
      get
      {
        return @"Workout Date From";
      }
    }

    /// <summary>
    /// Column 12, the last position, unboxed as DateTime.
    /// </summary>
    public System.DateTime Workout_Date_To
    {
      get
      {
        return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(12)));
      }
      set
      {
        _c1DataRow.SetFieldValue(12, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsWorkout_Date_ToNull()
    {
      return _c1DataRow.IsFieldValueNull(12);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetWorkout_Date_ToNull()
    {
      _c1DataRow.SetFieldValueNull(12);
    }

    /// <summary>
    /// Also spelled with spaces.
    /// </summary>
    public static string FieldNameWorkout_Date_To
    {
      get
      {
        return @"Workout Date To";
      }
    }

    /// <summary>
    /// Finds the parent through the relation "Research_Ath_info - Research_data_workoutpower". It
    /// returns null when there is none, otherwise a new wrapper over the parent row, with no rowset
    /// check here.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public Research_Ath_infoRow GetResearch_Ath_infoRow()
    {
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow(@"Research_Ath_info - Research_data_workoutpower");
      if (dr == null)
      {
        return null;
      }
      else
      {
        return new Research_Ath_infoRow(dr);
      }
    }
  }

  /// <summary>
  /// Typed view over one Research_data_supplement row, with ten columns at positions 0 to 9. Obj
  /// checks the rowset, and each property goes by column number.
  /// </summary>
  public class Research_data_supplementRow
  {
    /// <summary>
    /// The wrapped row that every accessor reads and writes.
    /// </summary>
    private C1DataRow _c1DataRow;

    internal Research_data_supplementRow(C1DataRow dr)
    {
      _c1DataRow = dr;
    }

    /// <summary>
    /// Null row or row of another rowset gives null; only a Research_data_supplement row gives a
    /// wrapper.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public static Research_data_supplementRow Obj(C1DataRow dr)
    {
      if (dr == null)
      {
        return null;
      }
      if (dr.CheckFullRowsetName(@"", @"Research_data_supplement"))
      {
        return new Research_data_supplementRow(dr);
      }
      else
      {
        return null;
      }
    }

    /// <summary>
    /// The same row object the wrapper uses, not a copy made here.
    /// </summary>
    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    /// <summary>
    /// Kept equal to the name checked in Obj.
    /// </summary>
    public static string TableName
    {
      get
      {
        return @"Research_data_supplement";
      }
    }

    /// <summary>
    /// Column 0, unboxed as Int32.
    /// </summary>
    public int AthleteKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAthleteKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAthleteKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameAthleteKey
    {
      get
      {
        return @"AthleteKey";
      }
    }

    /// <summary>
    /// Column 1, unboxed as Int32.
    /// </summary>
    public int SupplementEventKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSupplementEventKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSupplementEventKeyNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameSupplementEventKey
    {
      get
      {
        return @"SupplementEventKey";
      }
    }

    /// <summary>
    /// Column 2, unboxed as Int32.
    /// </summary>
    public int SupplementKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSupplementKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSupplementKeyNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    public static string FieldNameSupplementKey
    {
      get
      {
        return @"SupplementKey";
      }
    }

    /// <summary>
    /// Column 3, a string column.
    /// </summary>
    public string AthleteName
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

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAthleteNameNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAthleteNameNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    public static string FieldNameAthleteName
    {
      get
      {
        return @"AthleteName";
      }
    }

    /// <summary>
    /// Column 4, unboxed as DateTime.
    /// </summary>
    public System.DateTime Intake_Date_From
    {
      get
      {
        return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        _c1DataRow.SetFieldValue(4, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsIntake_Date_FromNull()
    {
      return _c1DataRow.IsFieldValueNull(4);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetIntake_Date_FromNull()
    {
      _c1DataRow.SetFieldValueNull(4);
    }

    /// <summary>
    /// Spelled "Intake Date From" with spaces; use this string for lookups by name.
    /// </summary>
    public static string FieldNameIntake_Date_From
    {
      get
      {
        return @"Intake Date From";
      }
    }

    /// <summary>
    /// Column 5, unboxed as DateTime.
    /// </summary>
    public System.DateTime Intake_Date_To
    {
      get
      {
        return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(5)));
      }
      set
      {
        _c1DataRow.SetFieldValue(5, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsIntake_Date_ToNull()
    {
      return _c1DataRow.IsFieldValueNull(5);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetIntake_Date_ToNull()
    {
      _c1DataRow.SetFieldValueNull(5);
    }

    public static string FieldNameIntake_Date_To
    {
      get
      {
        return @"Intake Date To";
      }
    }

    /// <summary>
    /// Column 6, a string column.
    /// </summary>
    public string SupplementPlanName
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
      }
      set
      {
        _c1DataRow.SetFieldValue(6, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSupplementPlanNameNull()
    {
      return _c1DataRow.IsFieldValueNull(6);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSupplementPlanNameNull()
    {
      _c1DataRow.SetFieldValueNull(6);
    }

    public static string FieldNameSupplementPlanName
    {
      get
      {
        return @"SupplementPlanName";
      }
    }

    /// <summary>
    /// Column 7, unboxed as double; a stored decimal amount such as 2.5m throws
    /// InvalidCastException.
    /// </summary>
    public double Sum_ServingAmount
    {
      get
      {
        return ((double)(_c1DataRow.GetFieldValueNotNull(7)));
      }
      set
      {
        _c1DataRow.SetFieldValue(7, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSum_ServingAmountNull()
    {
      return _c1DataRow.IsFieldValueNull(7);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSum_ServingAmountNull()
    {
      _c1DataRow.SetFieldValueNull(7);
    }

    public static string FieldNameSum_ServingAmount
    {
      get
      {
        return @"Sum_ServingAmount";
      }
    }

    /// <summary>
    /// Column 8, a string column.
    /// </summary>
    public string UOMDesc
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(8)));
      }
      set
      {
        _c1DataRow.SetFieldValue(8, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsUOMDescNull()
    {
      return _c1DataRow.IsFieldValueNull(8);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetUOMDescNull()
    {
      _c1DataRow.SetFieldValueNull(8);
    }

    public static string FieldNameUOMDesc
    {
      get
      {
        return @"UOMDesc";
      }
    }

    /// <summary>
    /// Column 9, the last position in this rowset.
    /// </summary>
    public string SupplementName
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(9)));
      }
      set
      {
        _c1DataRow.SetFieldValue(9, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSupplementNameNull()
    {
      return _c1DataRow.IsFieldValueNull(9);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSupplementNameNull()
    {
      _c1DataRow.SetFieldValueNull(9);
    }

    public static string FieldNameSupplementName
    {
      get
      {
        return @"SupplementName";
      }
    }

    /// <summary>
    /// Reaches the parent through "Research_Ath_info - Research_data_supplement". It returns null
    /// when none is found, otherwise a fresh wrapper over the parent row.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public Research_Ath_infoRow GetResearch_Ath_infoRow()
    {
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow(@"Research_Ath_info - Research_data_supplement");
      if (dr == null)
      {
        return null;
      }
      else
      {
        return new Research_Ath_infoRow(dr);
      }
    }
  }

  /// <summary>
  /// Typed view over one Research_data_drugs row, with ten columns at positions 0 to 9. Positions 0
  /// to 6 line up with the supplement wrapper. After that, DrugName takes position 7, which pushes
  /// Sum_ServingAmount to 8 and UOMDesc to 9, one place later than in the supplement class.
  /// </summary>
  public class Research_data_drugsRow
  {
    /// <summary>
    /// The wrapped row behind every accessor below.
    /// </summary>
    private C1DataRow _c1DataRow;

    internal Research_data_drugsRow(C1DataRow dr)
    {
      _c1DataRow = dr;
    }

    /// <summary>
    /// Returns a wrapper only for Research_data_drugs rows, and null for a null row or any other
    /// rowset.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public static Research_data_drugsRow Obj(C1DataRow dr)
    {
      // Tested first so the rowset check never runs on null.
      if (dr == null)
      {
        return null;
      }
      if (dr.CheckFullRowsetName(@"", @"Research_data_drugs"))
      {
        return new Research_data_drugsRow(dr);
      }
      else
      {
        return null;
      }
    }

    /// <summary>
    /// Returns the underlying row; writes through it show in the typed properties.
    /// </summary>
    public C1.Data.C1DataRow Row
    {
      get
      {
        return _c1DataRow;
      }
    }

    /// <summary>
    /// Must equal the name Obj passes to CheckFullRowsetName.
    /// </summary>
    public static string TableName
    {
      get
      {
        return @"Research_data_drugs";
      }
    }

    /// <summary>
    /// Column 0, unboxed as Int32.
    /// </summary>
    public int AthleteKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        _c1DataRow.SetFieldValue(0, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAthleteKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(0);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAthleteKeyNull()
    {
      _c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameAthleteKey
    {
      get
      {
        return @"AthleteKey";
      }
    }

    /// <summary>
    /// Column 1. It carries the same property name and position as in the supplement wrapper.
    /// </summary>
    public int SupplementEventKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        _c1DataRow.SetFieldValue(1, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSupplementEventKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(1);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSupplementEventKeyNull()
    {
      _c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameSupplementEventKey
    {
      get
      {
        return @"SupplementEventKey";
      }
    }

    /// <summary>
    /// Column 2, same name and position as in the supplement wrapper, unboxed as Int32.
    /// </summary>
    public int SupplementKey
    {
      get
      {
        return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        _c1DataRow.SetFieldValue(2, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSupplementKeyNull()
    {
      return _c1DataRow.IsFieldValueNull(2);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSupplementKeyNull()
    {
      _c1DataRow.SetFieldValueNull(2);
    }

    public static string FieldNameSupplementKey
    {
      get
      {
        return @"SupplementKey";
      }
    }

    /// <summary>
    /// Column 3, a string column.
    /// </summary>
    public string AthleteName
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

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsAthleteNameNull()
    {
      return _c1DataRow.IsFieldValueNull(3);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetAthleteNameNull()
    {
      _c1DataRow.SetFieldValueNull(3);
    }

    public static string FieldNameAthleteName
    {
      get
      {
        return @"AthleteName";
      }
    }

    /// <summary>
    /// Column 4, unboxed as DateTime.
    /// </summary>
    public System.DateTime Intake_Date_From
    {
      get
      {
        return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        _c1DataRow.SetFieldValue(4, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsIntake_Date_FromNull()
    {
      return _c1DataRow.IsFieldValueNull(4);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetIntake_Date_FromNull()
    {
      _c1DataRow.SetFieldValueNull(4);
    }

    /// <summary>
    /// Spelled with spaces, as in the supplement wrapper.
    /// </summary>
    public static string FieldNameIntake_Date_From
    {
      get
      {
        return @"Intake Date From";
      }
    }

    /// <summary>
    /// Column 5, unboxed as DateTime.
    /// </summary>
    public System.DateTime Intake_Date_To
    {
      get
      {
        return ((System.DateTime)(_c1DataRow.GetFieldValueNotNull(5)));
      }
      set
      {
        _c1DataRow.SetFieldValue(5, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsIntake_Date_ToNull()
    {
      return _c1DataRow.IsFieldValueNull(5);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetIntake_Date_ToNull()
    {
      _c1DataRow.SetFieldValueNull(5);
    }

    public static string FieldNameIntake_Date_To
    {
      get
      {
        return @"Intake Date To";
      }
    }

    /// <summary>
    /// Column 6, a string column; the last position this class shares with the supplement wrapper.
    /// </summary>
    public string SupplementPlanName
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(6)));
      }
      set
      {
        _c1DataRow.SetFieldValue(6, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSupplementPlanNameNull()
    {
      return _c1DataRow.IsFieldValueNull(6);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSupplementPlanNameNull()
    {
      _c1DataRow.SetFieldValueNull(6);
    }

    public static string FieldNameSupplementPlanName
    {
      get
      {
        return @"SupplementPlanName";
      }
    }

    /// <summary>
    /// Column 7. In the supplement wrapper this position holds Sum_ServingAmount, so reading
    /// position 7 here yields a string, not an amount.
    /// </summary>
    public string DrugName
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
      }
      set
      {
        _c1DataRow.SetFieldValue(7, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsDrugNameNull()
    {
      return _c1DataRow.IsFieldValueNull(7);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetDrugNameNull()
    {
      _c1DataRow.SetFieldValueNull(7);
    }

    public static string FieldNameDrugName
    {
      get
      {
        return @"DrugName";
      }
    }

    /// <summary>
    /// Column 8, unboxed as double; the supplement wrapper keeps this column at 7.
    /// </summary>
    public double Sum_ServingAmount
    {
      get
      {
        return ((double)(_c1DataRow.GetFieldValueNotNull(8)));
      }
      set
      {
        _c1DataRow.SetFieldValue(8, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsSum_ServingAmountNull()
    {
      return _c1DataRow.IsFieldValueNull(8);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetSum_ServingAmountNull()
    {
      _c1DataRow.SetFieldValueNull(8);
    }

    public static string FieldNameSum_ServingAmount
    {
      get
      {
        return @"Sum_ServingAmount";
      }
    }

    /// <summary>
    /// Column 9, a string column; the supplement wrapper keeps it at 8.
    /// </summary>
    public string UOMDesc
    {
      get
      {
        return ((string)(_c1DataRow.GetFieldValueNotNull(9)));
      }
      set
      {
        _c1DataRow.SetFieldValue(9, value);
      }
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public bool IsUOMDescNull()
    {
      return _c1DataRow.IsFieldValueNull(9);
    }

    [System.Diagnostics.DebuggerStepThrough()]
    public void SetUOMDescNull()
    {
      _c1DataRow.SetFieldValueNull(9);
    }

    public static string FieldNameUOMDesc
    {
      get
      {
        return @"UOMDesc";
      }
    }

    /// <summary>
    /// Reaches the parent through "Research_Ath_info - Research_data_drugs". It returns null when
    /// no parent is found, otherwise a new Research_Ath_infoRow over it, with no rowset check here.
    /// </summary>
    [System.Diagnostics.DebuggerStepThrough()]
    public Research_Ath_infoRow GetResearch_Ath_infoRow()
    {
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow(@"Research_Ath_info - Research_data_drugs");
      if (dr == null)
      {
        return null;
      }
      else
      {
        return new Research_Ath_infoRow(dr);
      }
    }
  }
}
