/*
 * Declares typed wrappers for the row sets of the ds_cond_plan data set, one class per row set,
 * each built over a single C1DataRow. Every class follows the same pattern: Obj checks the row's
 * full row set name before wrapping, properties read and write columns by ordinal, Is...Null and
 * Set...Null test and clear those columns, and static TableViewName, FieldName and RelationName
 * properties return the names as strings. Relation methods link the classes. CondPlan_UOMclassRow
 * returns arrays of its ConditionPlansRow and CondPlan_AthletesRow children, and
 * CondPlan_AthletesRow returns its CondPlan_UOMclassRow parent through the same relation name.
 * Several other classes each return a single parent row of another type.
 */
using System.Xml.Serialization;
using C1.Data;
namespace garrelor.DataObjects.ds_cond_plan {
	/// <summary>
	/// Wraps a CondPlan_UOMclass row. It is the parent side of two relations, so it returns child
	/// arrays and has no parent getter.
	/// </summary>
	public class CondPlan_UOMclassRow {
		/// <summary>
		/// The wrapped row; only the constructor assigns it, and every accessor reads or writes
		/// through it.
		/// </summary>
		private C1DataRow	 _c1DataRow;
		/// <summary>
		/// Internal, so code outside the assembly must go through Obj, which does the row set check
		/// this constructor skips.
		/// </summary>
		internal CondPlan_UOMclassRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		/// <summary>
		/// Gives null for a null row or for a row of another row set, such as a CondPlan_Athletes
		/// row, so callers must test the result before use.
		/// </summary>
		static public CondPlan_UOMclassRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_plan","CondPlan_UOMclass") ? new CondPlan_UOMclassRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "CondPlan_UOMclass"; }
		}
		/// <summary>
		/// Accessors use ordinals 0 and 1 and so depend on the row set's column order; the getter
		/// casts straight to int, so check IsUOMClassKeyNull first when the column may be null.
		/// </summary>
		public int UOMClassKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsUOMClassKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetUOMClassKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameUOMClassKey {
			get { return "UOMClassKey"; }
		}
		public string UOMClassDesc {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsUOMClassDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetUOMClassDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameUOMClassDesc {
			get { return "UOMClassDesc"; }
		}
		/// <summary>
		/// Returns one ConditionPlansRow per child in GetChildRows order, so 4 linked plans give a
		/// 4-element array; each wrapper is built without Obj's check.
		/// </summary>
		public ConditionPlansRow[] GetConditionPlansRows() {
			C1DataRow[] drs=_c1DataRow.GetChildRows("CondPlan_UOMclass - ConditionPlans");
			int crows=drs.Length;
			ConditionPlansRow[] ret=new ConditionPlansRow[crows];
			for (int i=0; i<crows;i++){
				ret[i] = new ConditionPlansRow(drs[i]);
			}
			return ret;
		}
		/// <summary>
		/// Must stay equal to the string GetConditionPlansRows passes to GetChildRows, or this
		/// constant would name a different relation than the one the method walks.
		/// </summary>
		static public string RelationNameCondPlan_UOMclass___ConditionPlans{
			get { return "CondPlan_UOMclass - ConditionPlans"; }
		}
		/// <summary>
		/// Walks the relation that CondPlan_AthletesRow.GetCondPlan_UOMclassRow walks from the
		/// child side, using the same relation string.
		/// </summary>
		public CondPlan_AthletesRow[] GetCondPlan_AthletesRows() {
			C1DataRow[] drs=_c1DataRow.GetChildRows("CondPlan_UOMclass - CondPlan_Athletes");
			int crows=drs.Length;
			CondPlan_AthletesRow[] ret=new CondPlan_AthletesRow[crows];
			for (int i=0; i<crows;i++){
				ret[i] = new CondPlan_AthletesRow(drs[i]);
			}
			return ret;
		}
		static public string RelationNameCondPlan_UOMclass___CondPlan_Athletes{
			get { return "CondPlan_UOMclass - CondPlan_Athletes"; }
		}
	}
	/// <summary>
	/// Wraps a CondPlan_PlanTiming_Info row with five columns at ordinals 0 to 4 and one parent
	/// link.
	/// </summary>
	public class CondPlan_PlanTiming_InfoRow {
		private C1DataRow	 _c1DataRow;
		internal CondPlan_PlanTiming_InfoRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		static public CondPlan_PlanTiming_InfoRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_plan","CondPlan_PlanTiming_Info") ? new CondPlan_PlanTiming_InfoRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "CondPlan_PlanTiming_Info"; }
		}
		/// <summary>
		/// The getter casts straight to int, so test IsConditionPlanTimingKeyNull first when the
		/// column may be null.
		/// </summary>
		public int ConditionPlanTimingKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsConditionPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetConditionPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameConditionPlanTimingKey {
			get { return "ConditionPlanTimingKey"; }
		}
		public string ConditionPlanName {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsConditionPlanNameNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetConditionPlanNameNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameConditionPlanName {
			get { return "ConditionPlanName"; }
		}
		public int DayNbr {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsDayNbrNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameDayNbr {
			get { return "DayNbr"; }
		}
		public string ConditionTimingDesc {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsConditionTimingDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetConditionTimingDescNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameConditionTimingDesc {
			get { return "ConditionTimingDesc"; }
		}
		/// <summary>
		/// The property is named Plan_Timing, but the column is "Plan Timing" with a space, as
		/// FieldNamePlan_Timing returns; use that property whenever a column name string is needed.
		/// </summary>
		public string Plan_Timing {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(4)); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		public bool IsPlan_TimingNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetPlan_TimingNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNamePlan_Timing {
			get { return "Plan Timing"; }
		}
		/// <summary>
		/// This row is the child side of the relation, so there is at most one parent; gives null
		/// when GetParentRow finds none.
		/// </summary>
		public ConditionPlanTimingRow GetConditionPlanTimingRow() {
			C1DataRow dr=_c1DataRow.GetParentRow("ConditionPlanTiming - CondPlan_PlanTiming_Info");
			return( dr== null ? null : new ConditionPlanTimingRow(dr));
		}
	}
	/// <summary>
	/// Wraps a CondPlan_FitTests row with columns FitTestKey, UOMClassKey, ConditionPlanKey and
	/// FitTestDesc at ordinals 0 to 3. Its only relation method returns the ConditionPlans parent.
	/// </summary>
	public class CondPlan_FitTestsRow {
		private C1DataRow	 _c1DataRow;
		internal CondPlan_FitTestsRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		static public CondPlan_FitTestsRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_plan","CondPlan_FitTests") ? new CondPlan_FitTestsRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "CondPlan_FitTests"; }
		}
		public int FitTestKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsFitTestKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetFitTestKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameFitTestKey {
			get { return "FitTestKey"; }
		}
		/// <summary>
		/// UOMClassKey sits at ordinal 1 here but at ordinal 0 in CondPlan_UOMclassRow and at
		/// ordinal 2 in CondPlan_AthletesRow, because each class counts ordinals within its own row
		/// set.
		/// </summary>
		public int UOMClassKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsUOMClassKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetUOMClassKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameUOMClassKey {
			get { return "UOMClassKey"; }
		}
		public int ConditionPlanKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsConditionPlanKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameConditionPlanKey {
			get { return "ConditionPlanKey"; }
		}
		public string FitTestDesc {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsFitTestDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetFitTestDescNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameFitTestDesc {
			get { return "FitTestDesc"; }
		}
		/// <summary>
		/// Gives null when the row has no parent in the ConditionPlans - CondPlan_FitTests
		/// relation.
		/// </summary>
		public ConditionPlansRow GetConditionPlansRow() {
			C1DataRow dr=_c1DataRow.GetParentRow("ConditionPlans - CondPlan_FitTests");
			return( dr== null ? null : new ConditionPlansRow(dr));
		}
	}
	/// <summary>
	/// Wraps a CondPlan_WeekFrequency row, which holds only a key and a description and has no
	/// relation methods.
	/// </summary>
	public class CondPlan_WeekFrequencyRow {
		private C1DataRow	 _c1DataRow;
		internal CondPlan_WeekFrequencyRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		static public CondPlan_WeekFrequencyRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_plan","CondPlan_WeekFrequency") ? new CondPlan_WeekFrequencyRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "CondPlan_WeekFrequency"; }
		}
		/// <summary>
		/// The getter casts straight to int, so check IsWeekFrequencyKeyNull first when the column
		/// may be null.
		/// </summary>
		public int WeekFrequencyKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsWeekFrequencyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetWeekFrequencyKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameWeekFrequencyKey {
			get { return "WeekFrequencyKey"; }
		}
		public string WeekFrequencyDesc {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsWeekFrequencyDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetWeekFrequencyDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameWeekFrequencyDesc {
			get { return "WeekFrequencyDesc"; }
		}
	}
	/// <summary>
	/// Wraps a CondPlan_Pattern row with seven columns at ordinals 0 to 6, including its own
	/// WeekFrequencyKey and WeekFrequencyDesc copies.
	/// </summary>
	public class CondPlan_PatternRow {
		private C1DataRow	 _c1DataRow;
		internal CondPlan_PatternRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		static public CondPlan_PatternRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_plan","CondPlan_Pattern") ? new CondPlan_PatternRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "CondPlan_Pattern"; }
		}
		public int WeekPatternKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsWeekPatternKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetWeekPatternKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameWeekPatternKey {
			get { return "WeekPatternKey"; }
		}
		public int ConditionPlanKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsConditionPlanKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameConditionPlanKey {
			get { return "ConditionPlanKey"; }
		}
		/// <summary>
		/// The setter writes only ordinal 2, so changing WeekFrequencyKey through this wrapper
		/// leaves WeekFrequencyDesc at ordinal 3 as it was.
		/// </summary>
		public int WeekFrequencyKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsWeekFrequencyKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetWeekFrequencyKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameWeekFrequencyKey {
			get { return "WeekFrequencyKey"; }
		}
		public string WeekFrequencyDesc {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsWeekFrequencyDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetWeekFrequencyDescNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameWeekFrequencyDesc {
			get { return "WeekFrequencyDesc"; }
		}
		public string WeekDayDesc {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(4)); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		public bool IsWeekDayDescNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetWeekDayDescNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameWeekDayDesc {
			get { return "WeekDayDesc"; }
		}
		public string WeekDesc {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(5)); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		public bool IsWeekDescNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetWeekDescNull() { _c1DataRow.SetFieldValueNull(5); }
		public static string FieldNameWeekDesc {
			get { return "WeekDesc"; }
		}
		/// <summary>
		/// Maps to the column "Pattern Desc" with a space, as FieldNamePattern_Desc returns, not to
		/// a column named after the property.
		/// </summary>
		public string Pattern_Desc {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(6)); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		public bool IsPattern_DescNull() { return _c1DataRow.IsFieldValueNull(6); }
		public void SetPattern_DescNull() { _c1DataRow.SetFieldValueNull(6); }
		public static string FieldNamePattern_Desc {
			get { return "Pattern Desc"; }
		}
		/// <summary>
		/// Gives the single ConditionPlans parent, or null when GetParentRow returns null.
		/// </summary>
		public ConditionPlansRow GetConditionPlansRow() {
			C1DataRow dr=_c1DataRow.GetParentRow("ConditionPlans - CondPlan_Pattern");
			return( dr== null ? null : new ConditionPlansRow(dr));
		}
	}
	/// <summary>
	/// Wraps a CondPlan_PlandayInfo row that has a day key, a text column and one parent link.
	/// </summary>
	public class CondPlan_PlandayInfoRow {
		private C1DataRow	 _c1DataRow;
		internal CondPlan_PlandayInfoRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		static public CondPlan_PlandayInfoRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_plan","CondPlan_PlandayInfo") ? new CondPlan_PlandayInfoRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "CondPlan_PlandayInfo"; }
		}
		public int ConditionPlanDayKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsConditionPlanDayKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetConditionPlanDayKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameConditionPlanDayKey {
			get { return "ConditionPlanDayKey"; }
		}
		/// <summary>
		/// The column behind Plan_Day is "Plan Day" with a space; FieldNamePlan_Day returns that
		/// exact name.
		/// </summary>
		public string Plan_Day {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsPlan_DayNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetPlan_DayNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNamePlan_Day {
			get { return "Plan Day"; }
		}
		/// <summary>
		/// This row is the child in the ConditionPlanDays relation, so at most one parent comes
		/// back, and null comes back when there is none.
		/// </summary>
		public ConditionPlanDaysRow GetConditionPlanDaysRow() {
			C1DataRow dr=_c1DataRow.GetParentRow("ConditionPlanDays - CondPlan_PlandayInfo");
			return( dr== null ? null : new ConditionPlanDaysRow(dr));
		}
	}
	/// <summary>
	/// Wraps an AthleteConditionPlans row with an athlete key, a plan key, an active flag and notes
	/// at ordinals 1 to 4 after its own key at 0.
	/// </summary>
	public class AthleteConditionPlansRow {
		private C1DataRow	 _c1DataRow;
		internal AthleteConditionPlansRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		static public AthleteConditionPlansRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_plan","AthleteConditionPlans") ? new AthleteConditionPlansRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "AthleteConditionPlans"; }
		}
		public int AthleteConditionPlanKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsAthleteConditionPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetAthleteConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameAthleteConditionPlanKey {
			get { return "AthleteConditionPlanKey"; }
		}
		public int AthleteKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameAthleteKey {
			get { return "AthleteKey"; }
		}
		public int ConditionPlanKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsConditionPlanKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameConditionPlanKey {
			get { return "ConditionPlanKey"; }
		}
		/// <summary>
		/// ActiveFlag is cast straight to bool, so a null column gives no false default; use
		/// IsActiveFlagNull to tell null apart from a stored value.
		/// </summary>
		public bool ActiveFlag {
			get { return ( (bool)_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameActiveFlag {
			get { return "ActiveFlag"; }
		}
		public string Notes {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(4)); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameNotes {
			get { return "Notes"; }
		}
		/// <summary>
		/// Gives the ConditionPlans parent, or null when GetParentRow returns null.
		/// </summary>
		public ConditionPlansRow GetConditionPlansRow() {
			C1DataRow dr=_c1DataRow.GetParentRow("ConditionPlans - AthleteConditionPlans");
			return( dr== null ? null : new ConditionPlansRow(dr));
		}
	}
	/// <summary>
	/// Wraps a CondPlan_Athletes row, the child side of the CondPlan_UOMclass - CondPlan_Athletes
	/// relation.
	/// </summary>
	public class CondPlan_AthletesRow {
		private C1DataRow	 _c1DataRow;
		internal CondPlan_AthletesRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		static public CondPlan_AthletesRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_plan","CondPlan_Athletes") ? new CondPlan_AthletesRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "CondPlan_Athletes"; }
		}
		/// <summary>
		/// AthleteKey is at ordinal 0 here but at ordinal 1 in AthleteConditionPlansRow, because
		/// each wrapper counts ordinals within its own row set.
		/// </summary>
		public int AthleteKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameAthleteKey {
			get { return "AthleteKey"; }
		}
		public string AthleteName {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameAthleteName {
			get { return "AthleteName"; }
		}
		public int UOMClassKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsUOMClassKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetUOMClassKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameUOMClassKey {
			get { return "UOMClassKey"; }
		}
		/// <summary>
		/// Uses the same relation string as CondPlan_UOMclassRow.GetCondPlan_AthletesRows, seen
		/// from the child side, so it gives at most one parent and null when there is none.
		/// </summary>
		public CondPlan_UOMclassRow GetCondPlan_UOMclassRow() {
			C1DataRow dr=_c1DataRow.GetParentRow("CondPlan_UOMclass - CondPlan_Athletes");
			return( dr== null ? null : new CondPlan_UOMclassRow(dr));
		}
	}
}
