/*
 * Typed wrappers over single C1DataRow objects for meal-plan data: some classes sit over plain
 * tables (empty rowset prefix) and others over views of the ds_mealplans dataset. Each wrapper
 * keeps one row reference and reads and writes its columns by fixed position, with casts to the
 * column's C# type. Static string properties give the table, view, field and relation names for
 * name-based library calls. The public entry point is each class's Obj factory, which returns null
 * unless the row belongs to the expected rowset. Relation getters follow named parent/child
 * relations and wrap the rows they find, so a caller can walk from a plan to its days, timings and
 * recipes.
 */
namespace mirolix.DataObjects{
	/// <summary>
	/// Wraps a row of the plain MealPlanTiming table, with four columns at indexes 0 to 3. It can
	/// go up to its day and down to three child sets.
	/// </summary>
	public class MealPlanTimingRow{
		/// <summary>
		/// The only state of the wrapper; every property and getter reads or writes through this
		/// row, so two wrappers built over the same row see each other's edits.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// No rowset check happens here; Obj and the relation getters of the other wrappers call it
		/// directly, and being internal keeps code outside the assembly on the checked Obj path.
		/// </summary>
		internal MealPlanTimingRow(C1.Data.C1DataRow row){ // hide constructor
			this._c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null instead of throwing, both for a null row and for a row from another rowset,
		/// so callers must test the result. The empty first argument means the plain table, not a
		/// dataset view.
		/// </summary>
		public static MealPlanTimingRow Obj(C1.Data.C1DataRow row){
			if (row==null || !row.CheckFullRowsetName("", "MealPlanTiming") ) return null;
			return new MealPlanTimingRow(row);
		}
		
		/// <summary>
		/// Gives callers the underlying row for library operations these wrappers do not cover; it
		/// is the same object the properties use.
		/// </summary>
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		/// <summary>
		/// This string must match the second argument of the check in Obj; renaming the table means
		/// changing both.
		/// </summary>
		public static string TableName {
			get {
				return "MealPlanTiming";
			}
		}
		
		/// <summary>
		/// Column 0. The getter unboxes, so the stored object must be a boxed int exactly; a boxed
		/// long or short would throw InvalidCastException. Where the column can be null, call
		/// IsMealPlanTimingKeyNull first.
		/// </summary>
		public int MealPlanTimingKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		/// <summary>
		/// Uses the same index 0 as the property, so the two must change together if columns are
		/// reordered.
		/// </summary>
		public bool IsMealPlanTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// Needed because the int setter cannot store null; this is the only way to clear the
		/// column through the wrapper.
		/// </summary>
		public void SetMealPlanTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		/// <summary>
		/// The column name for name-based lookups; the index used by the property and this name
		/// must describe the same column.
		/// </summary>
		public static string FieldNameMealPlanTimingKey {
			get {
				return "MealPlanTimingKey";
			}
		}
		
		/// <summary>
		/// Column 1, read and written as an int with the same unboxing rule as the key above.
		/// </summary>
		public int MealPlanDayKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsMealPlanDayKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealPlanDayKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealPlanDayKey {
			get {
				return "MealPlanDayKey";
			}
		}
		
		/// <summary>
		/// Column 2, unboxed to bool; a stored 0/1 integer would not convert and would throw.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		
		/// <summary>
		/// Column 3, the last column of this table; a fifth column would take index 4.
		/// </summary>
		public int MealTimingKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsMealTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetMealTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameMealTimingKey {
			get {
				return "MealTimingKey";
			}
		}
		
		/// <summary>
		/// Looks up the parent through the relation "MealPlanDays - MealPlanTiming" and returns
		/// null when there is none. The string must equal the name MealPlanDaysRow uses for the
		/// same relation in the other direction.
		/// </summary>
		public MealPlanDaysRow GetMealPlanDaysRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("MealPlanDays - MealPlanTiming");
			if (parentRow == null) return null;
			return new MealPlanDaysRow(parentRow);
		}
		
		/// <summary>
		/// Wraps each child row in order, so the result has the same length and order as
		/// GetChildRows. No children gives an empty array, not null, and each call builds new
		/// wrappers.
		/// </summary>
		public MealEventTimingRow[] GetMealEventTimingRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanTiming - MealEventTiming");
			int count = childRows.Length;
			MealEventTimingRow[] _MealEventTimingRow = new MealEventTimingRow[count];
			for (int i=0; i<count; i++) {
				_MealEventTimingRow[i] = new MealEventTimingRow(childRows[i]);
			}
			return _MealEventTimingRow;
		}
		
		/// <summary>
		/// Relation constants turn " - " into three underscores: "MealPlanTiming - MealEventTiming"
		/// becomes RelationNameMealPlanTiming___MealEventTiming.
		/// </summary>
		public static string RelationNameMealPlanTiming___MealEventTiming {
			get {
				return "MealPlanTiming - MealEventTiming";
			}
		}
		
		/// <summary>
		/// Same pattern as the getter above, over the MealPlan_Timing_Info relation; children are
		/// wrapped without Obj's rowset check.
		/// </summary>
		public MealPlan_Timing_InfoRow[] GetMealPlan_Timing_InfoRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanTiming - MealPlan_Timing_Info");
			int count = childRows.Length;
			MealPlan_Timing_InfoRow[] _MealPlan_Timing_InfoRow = new MealPlan_Timing_InfoRow[count];
			for (int i=0; i<count; i++) {
				_MealPlan_Timing_InfoRow[i] = new MealPlan_Timing_InfoRow(childRows[i]);
			}
			return _MealPlan_Timing_InfoRow;
		}
		
		public static string RelationNameMealPlanTiming___MealPlan_Timing_Info {
			get {
				return "MealPlanTiming - MealPlan_Timing_Info";
			}
		}
		
		/// <summary>
		/// Same pattern again, over the MealPlanRecipes relation.
		/// </summary>
		public MealPlanRecipesRow[] GetMealPlanRecipesRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanTiming - MealPlanRecipes");
			int count = childRows.Length;
			MealPlanRecipesRow[] _MealPlanRecipesRow = new MealPlanRecipesRow[count];
			for (int i=0; i<count; i++) {
				_MealPlanRecipesRow[i] = new MealPlanRecipesRow(childRows[i]);
			}
			return _MealPlanRecipesRow;
		}
		
		public static string RelationNameMealPlanTiming___MealPlanRecipes {
			get {
				return "MealPlanTiming - MealPlanRecipes";
			}
		}
	}
	
	/// <summary>
	/// Wraps a row of the plain AthleteMealPlans table: its own key, an athlete key, a plan key, a
	/// flag and notes at indexes 0 to 4. It has only an upward link to its plan.
	/// </summary>
	public class AthleteMealPlansRow{
		private C1.Data.C1DataRow _c1DataRow;
		internal AthleteMealPlansRow(C1.Data.C1DataRow row){ // hide constructor
			this._c1DataRow = row;
		}
		
		public static AthleteMealPlansRow Obj(C1.Data.C1DataRow row){
			// The empty prefix means only rows of the plain AthleteMealPlans table are accepted.
			if (row==null || !row.CheckFullRowsetName("", "AthleteMealPlans") ) return null;
			return new AthleteMealPlansRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "AthleteMealPlans";
			}
		}
		
		/// <summary>
		/// Column 0, unboxed to int.
		/// </summary>
		public int AthleteMealPlanKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsAthleteMealPlanKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetAthleteMealPlanKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameAthleteMealPlanKey {
			get {
				return "AthleteMealPlanKey";
			}
		}
		
		/// <summary>
		/// Column 1, unboxed to int; same exact-type rule as the other int columns.
		/// </summary>
		public int AthleteKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsAthleteKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetAthleteKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteKey {
			get {
				return "AthleteKey";
			}
		}
		
		/// <summary>
		/// Column 2; the relation getter below finds the parent by relation name, not by reading
		/// this value.
		/// </summary>
		public int MealPlanKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsMealPlanKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetMealPlanKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameMealPlanKey {
			get {
				return "MealPlanKey";
			}
		}
		
		/// <summary>
		/// Column 3, unboxed to bool.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		
		/// <summary>
		/// Column 4. A reference cast, so any stored object that is not a string throws
		/// InvalidCastException; use IsNotesNull to tell a null column from a value.
		/// </summary>
		public string Notes {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsNotesNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetNotesNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		
		/// <summary>
		/// Follows "MealPlans - AthleteMealPlans" upward, the same string MealPlansRow uses to list
		/// these rows; null when the row has no parent.
		/// </summary>
		public MealPlansRow GetMealPlansRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("MealPlans - AthleteMealPlans");
			if (parentRow == null) return null;
			return new MealPlansRow(parentRow);
		}
	}
	
	/// <summary>
	/// Wraps a row of the plain MealPlan_Athletes table with two columns and no relations. Here the
	/// name sits at index 1, unlike ReadEvent_Calc_HungerRow where AthleteName is at index 2.
	/// </summary>
	public class MealPlan_AthletesRow{
		private C1.Data.C1DataRow _c1DataRow;
		internal MealPlan_AthletesRow(C1.Data.C1DataRow row){ // hide constructor
			this._c1DataRow = row;
		}
		
		public static MealPlan_AthletesRow Obj(C1.Data.C1DataRow row){
			// Rejects null and rows from any rowset other than the plain MealPlan_Athletes table.
			if (row==null || !row.CheckFullRowsetName("", "MealPlan_Athletes") ) return null;
			return new MealPlan_AthletesRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "MealPlan_Athletes";
			}
		}
		
		/// <summary>
		/// Column 0, unboxed to int.
		/// </summary>
		public int AthleteKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsAthleteKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetAthleteKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameAthleteKey {
			get {
				return "AthleteKey";
			}
		}
		
		/// <summary>
		/// Column 1, cast to string.
		/// </summary>
		public string AthleteName {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsAthleteNameNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetAthleteNameNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteName {
			get {
				return "AthleteName";
			}
		}
	}
	
	/// <summary>
	/// Wraps a row of the plain ReadEvent_Calc_Hunger table, with five columns at indexes 0 to 4
	/// and no relations.
	/// </summary>
	public class ReadEvent_Calc_HungerRow{
		private C1.Data.C1DataRow _c1DataRow;
		internal ReadEvent_Calc_HungerRow(C1.Data.C1DataRow row){ // hide constructor
			this._c1DataRow = row;
		}
		
		public static ReadEvent_Calc_HungerRow Obj(C1.Data.C1DataRow row){
			if (row==null || !row.CheckFullRowsetName("", "ReadEvent_Calc_Hunger") ) return null;
			return new ReadEvent_Calc_HungerRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "ReadEvent_Calc_Hunger";
			}
		}
		
		/// <summary>
		/// Column 0, unboxed to int.
		/// </summary>
		public int AthleteKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsAthleteKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetAthleteKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameAthleteKey {
			get {
				return "AthleteKey";
			}
		}
		
		/// <summary>
		/// Column 1, unboxed to System.DateTime, so the stored object must be a boxed DateTime.
		/// </summary>
		public System.DateTime EventDate {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsEventDateNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetEventDateNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameEventDate {
			get {
				return "EventDate";
			}
		}
		
		/// <summary>
		/// Column 2, cast to string.
		/// </summary>
		public string AthleteName {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsAthleteNameNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetAthleteNameNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameAthleteName {
			get {
				return "AthleteName";
			}
		}
		
		/// <summary>
		/// Column 3, unboxed to double; a stored decimal or float would throw rather than convert.
		/// </summary>
		public double Hunger_Before {
			get {
				return ((double)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsHunger_BeforeNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetHunger_BeforeNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		/// <summary>
		/// The real column name has a space while the property uses an underscore, so name-based
		/// lookups must use this constant and not the property name.
		/// </summary>
		public static string FieldNameHunger_Before {
			get {
				return "Hunger Before";
			}
		}
		
		/// <summary>
		/// Column 4, with the same double unboxing rule as Hunger_Before.
		/// </summary>
		public double Hunger_After {
			get {
				return ((double)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsHunger_AfterNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetHunger_AfterNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		/// <summary>
		/// Like Hunger Before, the column name holds a space that the property name replaces with
		/// an underscore.
		/// </summary>
		public static string FieldNameHunger_After {
			get {
				return "Hunger After";
			}
		}
	}
}

namespace mirolix.DataObjects.ds_mealplans{
	/// <summary>
	/// Wraps a row of the MealPlanDays view in the ds_mealplans dataset, with six columns at
	/// indexes 0 to 5. It links up to its plan and down to four child sets.
	/// </summary>
	public class MealPlanDaysRow{
		private C1.Data.C1DataRow _c1DataRow;
		internal MealPlanDaysRow(C1.Data.C1DataRow row){ // hide constructor
			this._c1DataRow = row;
		}
		
		public static MealPlanDaysRow Obj(C1.Data.C1DataRow row){
			// Unlike the wrappers in the outer namespace, the check names the dataset, so a
			// MealPlanDays row from a plain table returns null.
			if (row==null || !row.CheckFullRowsetName("ds_mealplans", "MealPlanDays") ) return null;
			return new MealPlanDaysRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		/// <summary>
		/// Holds only the view name; the dataset prefix lives in Obj's check, and both strings must
		/// change together.
		/// </summary>
		public static string TableViewName {
			get {
				return "MealPlanDays";
			}
		}
		
		/// <summary>
		/// Column 0, unboxed to int.
		/// </summary>
		public int MealPlanDayKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsMealPlanDayKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetMealPlanDayKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanDayKey {
			get {
				return "MealPlanDayKey";
			}
		}
		
		/// <summary>
		/// Column 1, unboxed to int.
		/// </summary>
		public int MealPlanKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsMealPlanKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealPlanKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealPlanKey {
			get {
				return "MealPlanKey";
			}
		}
		
		/// <summary>
		/// Column 2, unboxed to int; no range is enforced here, any int is written as given.
		/// </summary>
		public int DayNumber {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsDayNumberNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetDayNumberNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameDayNumber {
			get {
				return "DayNumber";
			}
		}
		
		/// <summary>
		/// Column 3, cast to string.
		/// </summary>
		public string Notes {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsNotesNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetNotesNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		
		/// <summary>
		/// Column 4, unboxed to bool.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		
		/// <summary>
		/// Column 5, the last one; the getter unboxes to int like the other keys.
		/// </summary>
		public int WeekPatternKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsWeekPatternKeyNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetWeekPatternKeyNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameWeekPatternKey {
			get {
				return "WeekPatternKey";
			}
		}
		
		/// <summary>
		/// Wraps the children of "MealPlanDays - MealPlanTiming" in order; an empty child set gives
		/// a zero-length array.
		/// </summary>
		public MealPlanTimingRow[] GetMealPlanTimingRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanDays - MealPlanTiming");
			int count = childRows.Length;
			MealPlanTimingRow[] _MealPlanTimingRow = new MealPlanTimingRow[count];
			for (int i=0; i<count; i++) {
				// Builds the ds_mealplans MealPlanTimingRow, not the one in mirolix.DataObjects,
				// since that is the type in scope here.
				_MealPlanTimingRow[i] = new MealPlanTimingRow(childRows[i]);
			}
			return _MealPlanTimingRow;
		}
		
		public static string RelationNameMealPlanDays___MealPlanTiming {
			get {
				return "MealPlanDays - MealPlanTiming";
			}
		}
		
		/// <summary>
		/// Same pattern over the Mealplan_day_factvalues relation; each call makes new wrappers.
		/// </summary>
		public Mealplan_day_factvaluesRow[] GetMealplan_day_factvaluesRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanDays - Mealplan_day_factvalues");
			int count = childRows.Length;
			Mealplan_day_factvaluesRow[] _Mealplan_day_factvaluesRow = new Mealplan_day_factvaluesRow[count];
			for (int i=0; i<count; i++) {
				_Mealplan_day_factvaluesRow[i] = new Mealplan_day_factvaluesRow(childRows[i]);
			}
			return _Mealplan_day_factvaluesRow;
		}
		
		public static string RelationNameMealPlanDays___Mealplan_day_factvalues {
			get {
				return "MealPlanDays - Mealplan_day_factvalues";
			}
		}
		
		/// <summary>
		/// Same pattern over the MealPlan_Blood_020_ComplyDesc relation.
		/// </summary>
		public MealPlan_Blood_020_ComplyDescRow[] GetMealPlan_Blood_020_ComplyDescRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanDays - MealPlan_Blood_020_ComplyDesc");
			int count = childRows.Length;
			MealPlan_Blood_020_ComplyDescRow[] _MealPlan_Blood_020_ComplyDescRow = new MealPlan_Blood_020_ComplyDescRow[count];
			for (int i=0; i<count; i++) {
				_MealPlan_Blood_020_ComplyDescRow[i] = new MealPlan_Blood_020_ComplyDescRow(childRows[i]);
			}
			return _MealPlan_Blood_020_ComplyDescRow;
		}
		
		public static string RelationNameMealPlanDays___MealPlan_Blood_020_ComplyDesc {
			get {
				return "MealPlanDays - MealPlan_Blood_020_ComplyDesc";
			}
		}
		
		/// <summary>
		/// Same pattern over the MealPlan_DailyCost relation.
		/// </summary>
		public MealPlan_DailyCostRow[] GetMealPlan_DailyCostRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanDays - MealPlan_DailyCost");
			int count = childRows.Length;
			MealPlan_DailyCostRow[] _MealPlan_DailyCostRow = new MealPlan_DailyCostRow[count];
			for (int i=0; i<count; i++) {
				_MealPlan_DailyCostRow[i] = new MealPlan_DailyCostRow(childRows[i]);
			}
			return _MealPlan_DailyCostRow;
		}
		
		public static string RelationNameMealPlanDays___MealPlan_DailyCost {
			get {
				return "MealPlanDays - MealPlan_DailyCost";
			}
		}
		
		/// <summary>
		/// Returns null when the day has no parent in "MealPlans - MealPlanDays", the relation
		/// MealPlansRow uses to list its days.
		/// </summary>
		public MealPlansRow GetMealPlansRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("MealPlans - MealPlanDays");
			if (parentRow == null) return null;
			return new MealPlansRow(parentRow);
		}
	}
	
	/// <summary>
	/// Wraps a row of the MealPlans view in ds_mealplans, the top of the walk:
	/// plan.GetMealPlanDaysRows(), then each day's GetMealPlanTimingRows(), then each timing's
	/// GetMealPlanRecipesRows().
	/// </summary>
	public class MealPlansRow{
		private C1.Data.C1DataRow _c1DataRow;
		internal MealPlansRow(C1.Data.C1DataRow row){ // hide constructor
			this._c1DataRow = row;
		}
		
		public static MealPlansRow Obj(C1.Data.C1DataRow row){
			// Accepts only MealPlans rows from the ds_mealplans dataset; anything else, including
			// null, gives null.
			if (row==null || !row.CheckFullRowsetName("ds_mealplans", "MealPlans") ) return null;
			return new MealPlansRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "MealPlans";
			}
		}
		
		/// <summary>
		/// Column 0, unboxed to int.
		/// </summary>
		public int MealPlanKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsMealPlanKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetMealPlanKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanKey {
			get {
				return "MealPlanKey";
			}
		}
		
		/// <summary>
		/// Column 1. The flag here is named MealPlanActiveFlag, not ActiveFlag as in the other
		/// wrappers, and its field-name constant matches that.
		/// </summary>
		public bool MealPlanActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsMealPlanActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealPlanActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealPlanActiveFlag {
			get {
				return "MealPlanActiveFlag";
			}
		}
		
		/// <summary>
		/// Column 2, cast to string.
		/// </summary>
		public string MealPlanName {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsMealPlanNameNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetMealPlanNameNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameMealPlanName {
			get {
				return "MealPlanName";
			}
		}
		
		/// <summary>
		/// Column 3, cast to string.
		/// </summary>
		public string MealPlanDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsMealPlanDescNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetMealPlanDescNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameMealPlanDesc {
			get {
				return "MealPlanDesc";
			}
		}
		
		/// <summary>
		/// Column 4, unboxed to int.
		/// </summary>
		public int WeekFrequencyKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsWeekFrequencyKeyNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetWeekFrequencyKeyNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameWeekFrequencyKey {
			get {
				return "WeekFrequencyKey";
			}
		}
		
		/// <summary>
		/// Lists the days through "MealPlans - MealPlanDays", the same string
		/// MealPlanDaysRow.GetMealPlansRow uses to go back up; with no days the array is empty.
		/// </summary>
		public MealPlanDaysRow[] GetMealPlanDaysRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlans - MealPlanDays");
			int count = childRows.Length;
			MealPlanDaysRow[] _MealPlanDaysRow = new MealPlanDaysRow[count];
			for (int i=0; i<count; i++) {
				_MealPlanDaysRow[i] = new MealPlanDaysRow(childRows[i]);
			}
			return _MealPlanDaysRow;
		}
		
		public static string RelationNameMealPlans___MealPlanDays {
			get {
				return "MealPlans - MealPlanDays";
			}
		}
		
		/// <summary>
		/// Same child pattern over the MealPlan_Pattern relation.
		/// </summary>
		public MealPlan_PatternRow[] GetMealPlan_PatternRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlans - MealPlan_Pattern");
			int count = childRows.Length;
			MealPlan_PatternRow[] _MealPlan_PatternRow = new MealPlan_PatternRow[count];
			for (int i=0; i<count; i++) {
				_MealPlan_PatternRow[i] = new MealPlan_PatternRow(childRows[i]);
			}
			return _MealPlan_PatternRow;
		}
		
		public static string RelationNameMealPlans___MealPlan_Pattern {
			get {
				return "MealPlans - MealPlan_Pattern";
			}
		}
		
		/// <summary>
		/// Same child pattern over the MealPlan_PlanCost relation.
		/// </summary>
		public MealPlan_PlanCostRow[] GetMealPlan_PlanCostRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlans - MealPlan_PlanCost");
			int count = childRows.Length;
			MealPlan_PlanCostRow[] _MealPlan_PlanCostRow = new MealPlan_PlanCostRow[count];
			for (int i=0; i<count; i++) {
				_MealPlan_PlanCostRow[i] = new MealPlan_PlanCostRow(childRows[i]);
			}
			return _MealPlan_PlanCostRow;
		}
		
		public static string RelationNameMealPlans___MealPlan_PlanCost {
			get {
				return "MealPlans - MealPlan_PlanCost";
			}
		}
		
		/// <summary>
		/// Lists the athlete links through "MealPlans - AthleteMealPlans", the name
		/// AthleteMealPlansRow.GetMealPlansRow uses for the reverse step.
		/// </summary>
		public AthleteMealPlansRow[] GetAthleteMealPlansRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlans - AthleteMealPlans");
			int count = childRows.Length;
			AthleteMealPlansRow[] _AthleteMealPlansRow = new AthleteMealPlansRow[count];
			for (int i=0; i<count; i++) {
				_AthleteMealPlansRow[i] = new AthleteMealPlansRow(childRows[i]);
			}
			return _AthleteMealPlansRow;
		}
		
		public static string RelationNameMealPlans___AthleteMealPlans {
			get {
				return "MealPlans - AthleteMealPlans";
			}
		}
	}
	
	/// <summary>
	/// This class shares its name with mirolix.DataObjects.MealPlanTimingRow but wraps the
	/// ds_mealplans view; which one a caller gets depends on the namespaces it imports.
	/// </summary>
	public class MealPlanTimingRow{
		/// <summary>
		/// The single wrapped row, as in the other wrappers; all members below act on it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal MealPlanTimingRow(C1.Data.C1DataRow row){ // hide constructor
			this._c1DataRow = row;
		}
		
		public static MealPlanTimingRow Obj(C1.Data.C1DataRow row){
			// The "ds_mealplans" prefix ties this wrapper to the dataset view; a MealPlanTiming
			// row from the plain table returns null here, so use the MealPlanTimingRow in
			// mirolix.DataObjects for that.
			if (row==null || !row.CheckFullRowsetName("ds_mealplans", "MealPlanTiming") ) return null;
			return new MealPlanTimingRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		/// <summary>
		/// View name only; Obj adds the "ds_mealplans" prefix when it checks a row.
		/// </summary>
		public static string TableViewName {
			get {
				return "MealPlanTiming";
			}
		}
		
		/// <summary>
		/// Same column layout as the plain-table MealPlanTimingRow: key at 0, day key at 1, flag at
		/// 2, timing key at 3.
		/// </summary>
		public int MealPlanTimingKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsMealPlanTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetMealPlanTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanTimingKey {
			get {
				return "MealPlanTimingKey";
			}
		}
		
		/// <summary>
		/// Column 1, unboxed to int.
		/// </summary>
		public int MealPlanDayKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsMealPlanDayKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealPlanDayKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealPlanDayKey {
			get {
				return "MealPlanDayKey";
			}
		}
		
		/// <summary>
		/// Column 2, unboxed to bool.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		
		/// <summary>
		/// Column 3, unboxed to int.
		/// </summary>
		public int MealTimingKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsMealTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetMealTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameMealTimingKey {
			get {
				return "MealTimingKey";
			}
		}
		
		/// <summary>
		/// Returns the ds_mealplans MealPlanDaysRow for this timing, or null when the relation
		/// finds no parent.
		/// </summary>
		public MealPlanDaysRow GetMealPlanDaysRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("MealPlanDays - MealPlanTiming");
			if (parentRow == null) return null;
			return new MealPlanDaysRow(parentRow);
		}
		
		/// <summary>
		/// Uses the same relation name as the plain-table wrapper; an empty child set gives a
		/// zero-length array.
		/// </summary>
		public MealPlanRecipesRow[] GetMealPlanRecipesRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanTiming - MealPlanRecipes");
			int count = childRows.Length;
			MealPlanRecipesRow[] _MealPlanRecipesRow = new MealPlanRecipesRow[count];
			for (int i=0; i<count; i++) {
				_MealPlanRecipesRow[i] = new MealPlanRecipesRow(childRows[i]);
			}
			return _MealPlanRecipesRow;
		}
		
		public static string RelationNameMealPlanTiming___MealPlanRecipes {
			get {
				return "MealPlanTiming - MealPlanRecipes";
			}
		}
		
		/// <summary>
		/// Wraps the MealPlan_Timing_Info children in order without Obj's rowset check. Unlike the
		/// plain-table wrapper, this class has no MealEventTiming getter.
		/// </summary>
		public MealPlan_Timing_InfoRow[] GetMealPlan_Timing_InfoRows() {
			C1.Data.C1DataRow[] childRows = this._c1DataRow.GetChildRows("MealPlanTiming - MealPlan_Timing_Info");
			int count = childRows.Length;
			MealPlan_Timing_InfoRow[] _MealPlan_Timing_InfoRow = new MealPlan_Timing_InfoRow[count];
			for (int i=0; i<count; i++) {
				_MealPlan_Timing_InfoRow[i] = new MealPlan_Timing_InfoRow(childRows[i]);
			}
			return _MealPlan_Timing_InfoRow;
		}
		
		public static string RelationNameMealPlanTiming___MealPlan_Timing_Info {
			get {
				return "MealPlanTiming - MealPlan_Timing_Info";
			}
		}
	}
}
