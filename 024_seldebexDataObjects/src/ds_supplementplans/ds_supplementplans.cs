/*
 * Gives typed access to rows of the "ds_supplementplans" C1 data set, with one wrapper class per
 * rowset around a single C1DataRow. Each wrapper reads and writes columns by ordinal position,
 * casting the boxed value to the column's CLR type, and pairs every column with a null test, a
 * null setter and a static constant holding the column's name. The static Obj factory is the
 * checked way in: it builds a wrapper only when the row belongs to the matching rowset. Several
 * wrappers also follow a named relation to their parent row and return that row wrapped in its own
 * typed class. Wrappers hold only a reference, so all state stays in the C1 row.
 */
using System;
using System.Data.Common;
using C1.Data;
using System.Runtime.Serialization.Formatters.Soap;
using System.Runtime.Serialization.Formatters.Binary;
using System.Runtime.Remoting.Messaging;

namespace seldebex.DataObjects.ds_supplementplans {
#region Rowset Wrapper Classes

/// <summary>
/// Wraps one row of the SupplementPlanSup rowset, with six columns at ordinals 0 to 5, and can
/// reach its parent SupplementPlanTiming row.
/// </summary>
public class SupplementPlanSupRow
{
   /// <summary>
   /// The only state the wrapper has. Every getter and setter goes straight to this row, so two
   /// wrappers built over the same row see each other's writes at once.
   /// </summary>
   private C1.Data.C1DataRow _c1DataRow;

   /// <summary>
   /// Internal, so code outside this assembly must go through Obj. Building a wrapper this way
   /// skips the rowset name check.
   /// </summary>
   internal SupplementPlanSupRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null for a null row or for a row from any other rowset. Passing a supPlan_timing row,
   /// for example, yields null rather than a wrapper whose ordinals would point at the wrong
   /// columns.
   /// </summary>
   public static SupplementPlanSupRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","SupplementPlanSup"))
         return null;
      return new SupplementPlanSupRow(row);
   }

   /// <summary>
   /// Returns the same C1DataRow object the wrapper was built on, for work the typed members do not
   /// cover.
   /// </summary>
   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   /// <summary>
   /// Matches the rowset name that Obj passes to CheckFullRowsetName. If the rowset is renamed,
   /// both strings have to change together.
   /// </summary>
   public static string TableViewName {
      get {
         return "SupplementPlanSup";
      }
   }

   /// <summary>
   /// Ordinal 0 is this column's position in the rowset. All accessors for a column share the
   /// index, so if the column order changes, every index in the class has to move with it.
   /// </summary>
   public int SupplementPlanSupKey 
   { 
      get { 
         // The cast unboxes, and unboxing works only when the stored object is exactly an Int32. A
         // value boxed as another numeric type throws InvalidCastException.
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   /// <summary>
   /// Lets a caller test the column before reading the property, which reads through
   /// GetFieldValueNotNull.
   /// </summary>
   public bool IsSupplementPlanSupKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetSupplementPlanSupKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   /// <summary>
   /// Gives the column's name for code that addresses fields by name. The accessors above do not
   /// use it; they go by ordinal 0.
   /// </summary>
   public static string FieldNameSupplementPlanSupKey {
      get {
         return "SupplementPlanSupKey";
      }
   }
 
   /// <summary>
   /// Holds the key that matches this row to its SupplementPlanTiming parent, which
   /// GetSupplementPlanTimingRow looks up through the named relation.
   /// </summary>
   public int SupplementPlanTimingKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsSupplementPlanTimingKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetSupplementPlanTimingKeyNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameSupplementPlanTimingKey {
      get {
         return "SupplementPlanTimingKey";
      }
   }
 
   public int SupplementKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(2); 
      } 
      set {
         _c1DataRow.SetFieldValue(2, value);
      }
   }

   public bool IsSupplementKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(2);
   }

   public void SetSupplementKeyNull()
   {
      _c1DataRow.SetFieldValueNull(2);
   }

   public static string FieldNameSupplementKey {
      get {
         return "SupplementKey";
      }
   }
 
   /// <summary>
   /// Unboxed as bool, so the stored value has to be a System.Boolean.
   /// </summary>
   public bool ActiveFlag 
   { 
      get { 
         return (bool)_c1DataRow.GetFieldValueNotNull(3); 
      } 
      set {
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

   public static string FieldNameActiveFlag {
      get {
         return "ActiveFlag";
      }
   }
 
   /// <summary>
   /// A reference cast to string, so any non-string value stored in column 4 throws
   /// InvalidCastException.
   /// </summary>
   public string Notes 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(4); 
      } 
      set {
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

   public static string FieldNameNotes {
      get {
         return "Notes";
      }
   }
 
   /// <summary>
   /// A float property. Unboxing to float needs a value boxed as exactly System.Single; a boxed
   /// double at ordinal 5 throws InvalidCastException, so the column type has to match.
   /// </summary>
   public float Dose 
   { 
      get { 
         return (float)_c1DataRow.GetFieldValueNotNull(5); 
      } 
      set {
         // The float is boxed as a Single when it is stored, which keeps the getter's unboxing
         // cast valid for values written through this property.
         _c1DataRow.SetFieldValue(5, value);
      }
   }

   public bool IsDoseNull()
   {
      return _c1DataRow.IsFieldValueNull(5);
   }

   public void SetDoseNull()
   {
      _c1DataRow.SetFieldValueNull(5);
   }

   public static string FieldNameDose {
      get {
         return "Dose";
      }
   }


   /// <summary>
   /// Follows the relation named "SupplementPlanTiming - SupplementPlanTiming". Returns null when
   /// there is no parent row. Otherwise it wraps the parent with new rather than Obj, so no rowset
   /// check is run on it, and the relation name has to match the schema character for character,
   /// spaces included.
   /// </summary>
   public SupplementPlanTimingRow GetSupplementPlanTimingRow()
   {
      C1DataRow r = _c1DataRow.GetParentRow(
         "SupplementPlanTiming - SupplementPlanSup");
      return (r == null ? null : new SupplementPlanTimingRow(r));
   }

}

/// <summary>
/// Wraps a two-column rowset of a key at ordinal 0 and a description at ordinal 1. It has no
/// relation navigation.
/// </summary>
public class supPlan_mealtimingRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal supPlan_mealtimingRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// The rowset name checked here is the only thing that separates this class from
   /// supPlan_timingRow, which has the same column layout.
   /// </summary>
   public static supPlan_mealtimingRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","supPlan_mealtiming"))
         return null;
      return new supPlan_mealtimingRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "supPlan_mealtiming";
      }
   }

   public int MealTimingKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsMealTimingKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetMealTimingKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameMealTimingKey {
      get {
         return "MealTimingKey";
      }
   }
 
   /// <summary>
   /// Reads ordinal 1 as a string. Like every getter in this file, it goes through
   /// GetFieldValueNotNull.
   /// </summary>
   public string TimingDesc 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsTimingDescNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetTimingDescNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameTimingDesc {
      get {
         return "TimingDesc";
      }
   }

}

/// <summary>
/// Has the same two-column layout as supPlan_mealtimingRow: a key at ordinal 0 and a description at
/// ordinal 1. Either class's accessors would read the other's rows, so Obj's rowset check is what
/// keeps them apart.
/// </summary>
public class supPlan_timingRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal supPlan_timingRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null unless the row belongs to "supPlan_timing" in "ds_supplementplans".
   /// </summary>
   public static supPlan_timingRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","supPlan_timing"))
         return null;
      return new supPlan_timingRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "supPlan_timing";
      }
   }

   public int TimingKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsTimingKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetTimingKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameTimingKey {
      get {
         return "TimingKey";
      }
   }
 
   /// <summary>
   /// A string description at ordinal 1, mirroring TimingDesc in supPlan_mealtimingRow.
   /// </summary>
   public string TimingDesc 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsTimingDescNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetTimingDescNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameTimingDesc {
      get {
         return "TimingDesc";
      }
   }

}

/// <summary>
/// Wraps the supPlan_supplements rowset: an integer key and two string columns. It has no relation
/// navigation.
/// </summary>
public class supPlan_supplementsRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal supPlan_supplementsRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null for a null row or a row from another rowset.
   /// </summary>
   public static supPlan_supplementsRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","supPlan_supplements"))
         return null;
      return new supPlan_supplementsRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "supPlan_supplements";
      }
   }

   public int SupplementKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsSupplementKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetSupplementKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameSupplementKey {
      get {
         return "SupplementKey";
      }
   }
 
   /// <summary>
   /// The property name uses an underscore, but the column's actual name contains a space, as
   /// FieldNameSupplement_Name shows. Name-based lookups have to use that constant, not the
   /// property name.
   /// </summary>
   public string Supplement_Name 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsSupplement_NameNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetSupplement_NameNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   /// <summary>
   /// Returns the name with a space, "Supplement Name", which differs from the property identifier.
   /// </summary>
   public static string FieldNameSupplement_Name {
      get {
         return "Supplement Name";
      }
   }
 
   /// <summary>
   /// Same pattern as Supplement_Name: reached by ordinal 2, with the column named "Supplement
   /// Type".
   /// </summary>
   public string Supplement_Type 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(2); 
      } 
      set {
         _c1DataRow.SetFieldValue(2, value);
      }
   }

   public bool IsSupplement_TypeNull()
   {
      return _c1DataRow.IsFieldValueNull(2);
   }

   public void SetSupplement_TypeNull()
   {
      _c1DataRow.SetFieldValueNull(2);
   }

   public static string FieldNameSupplement_Type {
      get {
         return "Supplement Type";
      }
   }

}

/// <summary>
/// Wraps Supl_Timing_Info, pairing a SupplementPlanTimingKey with two text columns, and can reach
/// its SupplementPlanTiming parent.
/// </summary>
public class Supl_Timing_InfoRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal Supl_Timing_InfoRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null unless the row is from "Supl_Timing_Info".
   /// </summary>
   public static Supl_Timing_InfoRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","Supl_Timing_Info"))
         return null;
      return new Supl_Timing_InfoRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "Supl_Timing_Info";
      }
   }

   /// <summary>
   /// At ordinal 0 here, while SupplementPlanSupRow keeps a column of the same name at ordinal 1.
   /// Ordinals are per rowset and cannot be copied between classes.
   /// </summary>
   public int SupplementPlanTimingKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsSupplementPlanTimingKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetSupplementPlanTimingKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameSupplementPlanTimingKey {
      get {
         return "SupplementPlanTimingKey";
      }
   }
 
   /// <summary>
   /// A string at ordinal 1. Check IsTimingNull before reading when the column may be empty.
   /// </summary>
   public string Timing 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsTimingNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetTimingNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameTiming {
      get {
         return "Timing";
      }
   }
 
   /// <summary>
   /// The property is Meal_Timing, while the column name has a space, as FieldNameMeal_Timing
   /// shows.
   /// </summary>
   public string Meal_Timing 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(2); 
      } 
      set {
         _c1DataRow.SetFieldValue(2, value);
      }
   }

   public bool IsMeal_TimingNull()
   {
      return _c1DataRow.IsFieldValueNull(2);
   }

   public void SetMeal_TimingNull()
   {
      _c1DataRow.SetFieldValueNull(2);
   }

   public static string FieldNameMeal_Timing {
      get {
         return "Meal Timing";
      }
   }


   /// <summary>
   /// Uses the relation "SupplementPlanTiming - SupplementPlanSup". That is a different relation
   /// from the one in SupplementPlanSupRow, though both return the same wrapper type. The parent is
   /// wrapped with new, so it gets no rowset check, and null comes back when there is no parent.
   /// </summary>
   public SupplementPlanTimingRow GetSupplementPlanTimingRow()
   {
      C1DataRow r = _c1DataRow.GetParentRow(
         "SupplementPlanTiming - SupplementPlanTiming");
      return (r == null ? null : new SupplementPlanTimingRow(r));
   }

}

/// <summary>
/// Wraps SupPlan_WeekFrequency: a key at ordinal 0 and a description at ordinal 1. It has no
/// relation navigation.
/// </summary>
public class SupPlan_WeekFrequencyRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal SupPlan_WeekFrequencyRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null for a null row or a row from another rowset.
   /// </summary>
   public static SupPlan_WeekFrequencyRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","SupPlan_WeekFrequency"))
         return null;
      return new SupPlan_WeekFrequencyRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "SupPlan_WeekFrequency";
      }
   }

   public int WeekFrequencyKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsWeekFrequencyKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetWeekFrequencyKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameWeekFrequencyKey {
      get {
         return "WeekFrequencyKey";
      }
   }
 
   /// <summary>
   /// A string at ordinal 1. SupPlan_PatternRow has a column of the same name, but at ordinal 3.
   /// </summary>
   public string WeekFrequencyDesc 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsWeekFrequencyDescNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetWeekFrequencyDescNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameWeekFrequencyDesc {
      get {
         return "WeekFrequencyDesc";
      }
   }

}

/// <summary>
/// Wraps SupPlan_Pattern, the widest rowset in this file with seven columns at ordinals 0 to 6,
/// mixing integer keys and descriptive strings. It can reach its SupplementPlans parent.
/// </summary>
public class SupPlan_PatternRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal SupPlan_PatternRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null unless the row is from "SupPlan_Pattern".
   /// </summary>
   public static SupPlan_PatternRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","SupPlan_Pattern"))
         return null;
      return new SupPlan_PatternRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "SupPlan_Pattern";
      }
   }

   /// <summary>
   /// Ordinal 0. The key columns at 1 and 2 follow it, and the string columns take 3 to 6.
   /// </summary>
   public int WeekPatternKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsWeekPatternKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetWeekPatternKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameWeekPatternKey {
      get {
         return "WeekPatternKey";
      }
   }
 
   public int SupplementPlanKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsSupplementPlanKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetSupplementPlanKeyNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameSupplementPlanKey {
      get {
         return "SupplementPlanKey";
      }
   }
 
   /// <summary>
   /// This same column name is at ordinal 0 in SupPlan_WeekFrequencyRow. Here it sits at 2, because
   /// each wrapper indexes into its own rowset's column order.
   /// </summary>
   public int WeekFrequencyKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(2); 
      } 
      set {
         _c1DataRow.SetFieldValue(2, value);
      }
   }

   public bool IsWeekFrequencyKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(2);
   }

   public void SetWeekFrequencyKeyNull()
   {
      _c1DataRow.SetFieldValueNull(2);
   }

   public static string FieldNameWeekFrequencyKey {
      get {
         return "WeekFrequencyKey";
      }
   }
 
   public string WeekFrequencyDesc 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(3); 
      } 
      set {
         _c1DataRow.SetFieldValue(3, value);
      }
   }

   public bool IsWeekFrequencyDescNull()
   {
      return _c1DataRow.IsFieldValueNull(3);
   }

   public void SetWeekFrequencyDescNull()
   {
      _c1DataRow.SetFieldValueNull(3);
   }

   public static string FieldNameWeekFrequencyDesc {
      get {
         return "WeekFrequencyDesc";
      }
   }
 
   /// <summary>
   /// A string at ordinal 4. Assigning a string stores it as is; SetWeekDayDescNull is the way to
   /// clear the field to null.
   /// </summary>
   public string WeekDayDesc 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(4); 
      } 
      set {
         _c1DataRow.SetFieldValue(4, value);
      }
   }

   public bool IsWeekDayDescNull()
   {
      return _c1DataRow.IsFieldValueNull(4);
   }

   public void SetWeekDayDescNull()
   {
      _c1DataRow.SetFieldValueNull(4);
   }

   public static string FieldNameWeekDayDesc {
      get {
         return "WeekDayDesc";
      }
   }
 
   public string WeekDesc 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(5); 
      } 
      set {
         _c1DataRow.SetFieldValue(5, value);
      }
   }

   public bool IsWeekDescNull()
   {
      return _c1DataRow.IsFieldValueNull(5);
   }

   public void SetWeekDescNull()
   {
      _c1DataRow.SetFieldValueNull(5);
   }

   public static string FieldNameWeekDesc {
      get {
         return "WeekDesc";
      }
   }
 
   /// <summary>
   /// Ordinal 6 is the last column. The column name has a space, as FieldNamePattern_Desc shows.
   /// </summary>
   public string Pattern_Desc 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(6); 
      } 
      set {
         _c1DataRow.SetFieldValue(6, value);
      }
   }

   public bool IsPattern_DescNull()
   {
      return _c1DataRow.IsFieldValueNull(6);
   }

   public void SetPattern_DescNull()
   {
      _c1DataRow.SetFieldValueNull(6);
   }

   public static string FieldNamePattern_Desc {
      get {
         return "Pattern Desc";
      }
   }


   /// <summary>
   /// Follows "SupplementPlans - SupPlan_Pattern" to the parent plan row. Returns null when none
   /// exists, and otherwise wraps it with new, without a rowset check.
   /// </summary>
   public SupplementPlansRow GetSupplementPlansRow()
   {
      C1DataRow r = _c1DataRow.GetParentRow(
         "SupplementPlans - SupPlan_Pattern");
      return (r == null ? null : new SupplementPlansRow(r));
   }

}

/// <summary>
/// Wraps SupPlan_PlanCost: a plan key and a double cost. It can reach its SupplementPlans parent.
/// </summary>
public class SupPlan_PlanCostRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal SupPlan_PlanCostRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null for a null row or a row from another rowset.
   /// </summary>
   public static SupPlan_PlanCostRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","SupPlan_PlanCost"))
         return null;
      return new SupPlan_PlanCostRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "SupPlan_PlanCost";
      }
   }

   public int SupplementPlanKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsSupplementPlanKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetSupplementPlanKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameSupplementPlanKey {
      get {
         return "SupplementPlanKey";
      }
   }
 
   /// <summary>
   /// Unboxed as double, so the stored value has to be exactly a System.Double. A value held as
   /// decimal or float throws InvalidCastException.
   /// </summary>
   public double Plan_Cost 
   { 
      get { 
         return (double)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsPlan_CostNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetPlan_CostNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   /// <summary>
   /// Returns "Plan Cost" with a space, which differs from the property identifier Plan_Cost.
   /// </summary>
   public static string FieldNamePlan_Cost {
      get {
         return "Plan Cost";
      }
   }


   /// <summary>
   /// Follows "SupplementPlans - SupPlan_PlanCost". This is a separate relation from the pattern
   /// one, but it returns the same SupplementPlansRow type, or null when there is no parent.
   /// </summary>
   public SupplementPlansRow GetSupplementPlansRow()
   {
      C1DataRow r = _c1DataRow.GetParentRow(
         "SupplementPlans - SupPlan_PlanCost");
      return (r == null ? null : new SupplementPlansRow(r));
   }

}

/// <summary>
/// Wraps SupPlan_DailyCost: a day key and a double cost. It links up to a SupplementPlanDays row,
/// not to the plan itself.
/// </summary>
public class SupPlan_DailyCostRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal SupPlan_DailyCostRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null unless the row is from "SupPlan_DailyCost".
   /// </summary>
   public static SupPlan_DailyCostRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","SupPlan_DailyCost"))
         return null;
      return new SupPlan_DailyCostRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "SupPlan_DailyCost";
      }
   }

   public int SupplementPlanDayKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsSupplementPlanDayKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetSupplementPlanDayKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameSupplementPlanDayKey {
      get {
         return "SupplementPlanDayKey";
      }
   }
 
   /// <summary>
   /// Like Plan_Cost, it needs the stored value to be exactly a boxed double for the cast to work.
   /// </summary>
   public double Daily_Cost 
   { 
      get { 
         return (double)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsDaily_CostNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetDaily_CostNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameDaily_Cost {
      get {
         return "Daily Cost";
      }
   }


   /// <summary>
   /// Follows "SupplementPlanDays - SupPlan_DailyCost". Returns null if there is no parent day row,
   /// and otherwise wraps it directly with new.
   /// </summary>
   public SupplementPlanDaysRow GetSupplementPlanDaysRow()
   {
      C1DataRow r = _c1DataRow.GetParentRow(
         "SupplementPlanDays - SupPlan_DailyCost");
      return (r == null ? null : new SupplementPlanDaysRow(r));
   }

}

/// <summary>
/// Wraps SupPlan_Athletes: an integer key and a name. It has no relation navigation.
/// </summary>
public class SupPlan_AthletesRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal SupPlan_AthletesRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null for a null row or a row from another rowset.
   /// </summary>
   public static SupPlan_AthletesRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","SupPlan_Athletes"))
         return null;
      return new SupPlan_AthletesRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "SupPlan_Athletes";
      }
   }

   public int AthleteKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsAthleteKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetAthleteKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameAthleteKey {
      get {
         return "AthleteKey";
      }
   }
 
   /// <summary>
   /// A string at ordinal 1. Use IsAthleteNameNull to test for a missing name before reading.
   /// </summary>
   public string AthleteName 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsAthleteNameNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetAthleteNameNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameAthleteName {
      get {
         return "AthleteName";
      }
   }

}

/// <summary>
/// Wraps AthleteSupplementPlans, which links an athlete key to a supplement plan key and carries an
/// active flag and notes. Only the plan side has relation navigation here.
/// </summary>
public class AthleteSupplementPlansRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal AthleteSupplementPlansRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null unless the row is from "AthleteSupplementPlans".
   /// </summary>
   public static AthleteSupplementPlansRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","AthleteSupplementPlans"))
         return null;
      return new AthleteSupplementPlansRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "AthleteSupplementPlans";
      }
   }

   public int AthleteSupplementPlanKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsAthleteSupplementPlanKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetAthleteSupplementPlanKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameAthleteSupplementPlanKey {
      get {
         return "AthleteSupplementPlanKey";
      }
   }
 
   /// <summary>
   /// The athlete key sits at ordinal 1 here, but at ordinal 0 in SupPlan_AthletesRow.
   /// </summary>
   public int AthleteKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsAthleteKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetAthleteKeyNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameAthleteKey {
      get {
         return "AthleteKey";
      }
   }
 
   /// <summary>
   /// The plan key at ordinal 2. GetSupplementPlansRow finds the parent through the named relation
   /// rather than by reading this value.
   /// </summary>
   public int SupplementPlanKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(2); 
      } 
      set {
         _c1DataRow.SetFieldValue(2, value);
      }
   }

   public bool IsSupplementPlanKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(2);
   }

   public void SetSupplementPlanKeyNull()
   {
      _c1DataRow.SetFieldValueNull(2);
   }

   public static string FieldNameSupplementPlanKey {
      get {
         return "SupplementPlanKey";
      }
   }
 
   /// <summary>
   /// Unboxed as bool from ordinal 3, the same position and type as ActiveFlag in
   /// SupplementPlanSupRow.
   /// </summary>
   public bool ActiveFlag 
   { 
      get { 
         return (bool)_c1DataRow.GetFieldValueNotNull(3); 
      } 
      set {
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

   public static string FieldNameActiveFlag {
      get {
         return "ActiveFlag";
      }
   }
 
   public string Notes 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(4); 
      } 
      set {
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

   public static string FieldNameNotes {
      get {
         return "Notes";
      }
   }


   /// <summary>
   /// Follows "SupplementPlans - AthleteSupplementPlans". Returns null when no parent plan exists,
   /// and otherwise wraps it with new.
   /// </summary>
   public SupplementPlansRow GetSupplementPlansRow()
   {
      C1DataRow r = _c1DataRow.GetParentRow(
         "SupplementPlans - AthleteSupplementPlans");
      return (r == null ? null : new SupplementPlansRow(r));
   }

}

/// <summary>
/// Wraps SupPlan_DayInfo: a day key and a text description. It links to a SupplementPlanDays
/// parent, like SupPlan_DailyCostRow.
/// </summary>
public class SupPlan_DayInfoRow
{
   private C1.Data.C1DataRow _c1DataRow;

   internal SupPlan_DayInfoRow(C1.Data.C1DataRow row)
   {
      _c1DataRow = row;
   }

   /// <summary>
   /// Returns null for a null row or a row from another rowset.
   /// </summary>
   public static SupPlan_DayInfoRow Obj(C1DataRow row)
   {
      if (row == null || !row.CheckFullRowsetName("ds_supplementplans","SupPlan_DayInfo"))
         return null;
      return new SupPlan_DayInfoRow(row);
   }

   public C1.Data.C1DataRow Row {
      get {
         return _c1DataRow;
      }
   }

   public static string TableViewName {
      get {
         return "SupPlan_DayInfo";
      }
   }

   public int SupplementPlanDayKey 
   { 
      get { 
         return (int)_c1DataRow.GetFieldValueNotNull(0); 
      } 
      set {
         _c1DataRow.SetFieldValue(0, value);
      }
   }

   public bool IsSupplementPlanDayKeyNull()
   {
      return _c1DataRow.IsFieldValueNull(0);
   }

   public void SetSupplementPlanDayKeyNull()
   {
      _c1DataRow.SetFieldValueNull(0);
   }

   public static string FieldNameSupplementPlanDayKey {
      get {
         return "SupplementPlanDayKey";
      }
   }
 
   /// <summary>
   /// The property is Day_Info, while the column name has a space, as FieldNameDay_Info shows.
   /// </summary>
   public string Day_Info 
   { 
      get { 
         return (string)_c1DataRow.GetFieldValueNotNull(1); 
      } 
      set {
         _c1DataRow.SetFieldValue(1, value);
      }
   }

   public bool IsDay_InfoNull()
   {
      return _c1DataRow.IsFieldValueNull(1);
   }

   public void SetDay_InfoNull()
   {
      _c1DataRow.SetFieldValueNull(1);
   }

   public static string FieldNameDay_Info {
      get {
         return "Day Info";
      }
   }


   /// <summary>
   /// Follows "SupplementPlanDays - SupPlan_DayInfo". Returns null when the day row has no parent,
   /// and otherwise wraps it with new, without a rowset check.
   /// </summary>
   public SupplementPlanDaysRow GetSupplementPlanDaysRow()
   {
      C1DataRow r = _c1DataRow.GetParentRow(
         "SupplementPlanDays - SupPlan_DayInfo");
      return (r == null ? null : new SupplementPlanDaysRow(r));
   }

}

#endregion
}
