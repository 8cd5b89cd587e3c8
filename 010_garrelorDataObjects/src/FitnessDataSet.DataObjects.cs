/*
 * Wraps rows of a C1.Data dataset in typed classes, one class per rowset, and each wrapper holds
 * only a reference to a C1DataRow. Property getters and setters read and write that row by fixed
 * field position and cast the result to a CLR type. Is...Null and Set...Null methods test and
 * clear the same positions. A caller gets a wrapper from a static Obj factory, which checks the
 * rowset name first, or from relation methods on another wrapper, which follow parent and child
 * relations by name and wrap each row they return. Static TableName, FieldName and RelationName
 * properties give the same names as strings for code that uses the untyped row API.
 */
namespace garrelor.DataObjects {
	using System;
	using C1.Data;
	
	/// <summary>
	/// Typed view of a FitTests row. Besides fields at positions 0 through 7, it reaches one parent
	/// rowset and five child rowsets through relation names.
	/// </summary>
	public class FitTestsRow {
		
		/// <summary>
		/// This is the wrapper's only state. Every member reads or writes this row directly, so
		/// nothing is cached, and a change made through Row or through another wrapper over the
		/// same row shows up here at once.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Internal, so code outside this assembly must use Obj, which checks the rowset. Relation
		/// methods in this namespace call it directly and skip that check.
		/// </summary>
		internal FitTestsRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null when the row is null or when CheckFullRowsetName reports false for
		/// "FitTests", so callers must test the result. The null test comes first, so
		/// CheckFullRowsetName is never called on a null reference.
		/// </summary>
		public static FitTestsRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "FitTests") == false))) {
				return null;
			}
			return new FitTestsRow(row);
		}
		
		/// <summary>
		/// Exposes the wrapped row so callers can pass it to APIs that take a C1DataRow, or hand it
		/// to another class's Obj.
		/// </summary>
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		/// <summary>
		/// Same literal that Obj checks against. If the rowset is renamed, both must change
		/// together.
		/// </summary>
		public static string TableName {
			get {
				return "FitTests";
			}
		}

		/// <summary>
		/// Position 0 of the FitTests field list. The getter casts the object from
		/// GetFieldValueNotNull to int, so a stored value of any other type throws
		/// InvalidCastException. Call IsFitTestKeyNull first when the field may be empty. Every
		/// accessor in this file uses positions rather than names, so property positions must match
		/// the rowset's field order.
		/// </summary>
		public int FitTestKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}
		
		/// <summary>
		/// Tests the same position the property reads, so it is the guard to call before the
		/// getter.
		/// </summary>
		public bool IsFitTestKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		/// <summary>
		/// Clears position 0 through the row. The int setter cannot express an empty field, so this
		/// is the only way to make it null.
		/// </summary>
		public void SetFitTestKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}
		
		/// <summary>
		/// Name of the field at position 0, for code that addresses fields by name. The accessors
		/// above do not use it.
		/// </summary>
		public static string FieldNameFitTestKey {
			get {
				return "FitTestKey";
			}
		}

		/// <summary>
		/// Position 1, cast to string. The cast throws if the stored value is another type.
		/// </summary>
		public string FitTestDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}
		
		public bool IsFitTestDescNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetFitTestDescNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameFitTestDesc {
			get {
				return "FitTestDesc";
			}
		}

		/// <summary>
		/// Position 2, cast to bool. Setting false stores a value, and only SetActiveFlagNull makes
		/// the field null. A null flag and a false flag are therefore different states, told apart
		/// with IsActiveFlagNull.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull((2))));
			}
			set {
				this._c1DataRow.SetFieldValue((2), value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull((2));
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull((2));
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}

		/// <summary>
		/// Position 3, read and written as string.
		/// </summary>
		public string Objective {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((3))));
			}
			set {
				this._c1DataRow.SetFieldValue((3), value);
			}
		}
		
		public bool IsObjectiveNull() {
			return this._c1DataRow.IsFieldValueNull((3));
		}
		
		public void SetObjectiveNull() {
			this._c1DataRow.SetFieldValueNull((3));
		}
		
		public static string FieldNameObjective {
			get {
				return "Objective";
			}
		}

		/// <summary>
		/// Position 4, read and written as string.
		/// </summary>
		public string Analysis {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((4))));
			}
			set {
				this._c1DataRow.SetFieldValue((4), value);
			}
		}
		
		public bool IsAnalysisNull() {
			return this._c1DataRow.IsFieldValueNull((4));
		}
		
		public void SetAnalysisNull() {
			this._c1DataRow.SetFieldValueNull((4));
		}
		
		public static string FieldNameAnalysis {
			get {
				return "Analysis";
			}
		}

		/// <summary>
		/// Position 5, cast to int on read.
		/// </summary>
		public int Circuits {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((5))));
			}
			set {
				this._c1DataRow.SetFieldValue((5), value);
			}
		}
		
		public bool IsCircuitsNull() {
			return this._c1DataRow.IsFieldValueNull((5));
		}
		
		public void SetCircuitsNull() {
			this._c1DataRow.SetFieldValueNull((5));
		}
		
		public static string FieldNameCircuits {
			get {
				return "Circuits";
			}
		}

		/// <summary>
		/// Position 6, cast to int on read. It has the same null rules as the other int fields.
		/// </summary>
		public int Rest {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((6))));
			}
			set {
				this._c1DataRow.SetFieldValue((6), value);
			}
		}
		
		public bool IsRestNull() {
			return this._c1DataRow.IsFieldValueNull((6));
		}
		
		public void SetRestNull() {
			this._c1DataRow.SetFieldValueNull((6));
		}
		
		public static string FieldNameRest {
			get {
				return "Rest";
			}
		}
		
		/// <summary>
		/// Position 7, the last field of this rowset, cast to int.
		/// </summary>
		public int FitnessTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((7))));
			}
			set {
				this._c1DataRow.SetFieldValue((7), value);
			}
		}

		public bool IsFitnessTypeKeyNull() {
			return this._c1DataRow.IsFieldValueNull((7));
		}
		
		public void SetFitnessTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull((7));
		}
		
		public static string FieldNameFitnessTypeKey {
			get {
				return "FitnessTypeKey";
			}
		}

		/// <summary>
		/// Follows the relation "CondTest_FitnessType_Info - FitTests" from this row to its parent.
		/// When no parent is found it returns null rather than a wrapper around null, so one
		/// comparison detects a missing parent. No RelationName property exists for this relation,
		/// so this literal is the only copy of the name.
		/// </summary>
		public CondTest_FitnessType_InfoRow GetCondTest_FitnessType_InfoRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("CondTest_FitnessType_Info - FitTests");
			if ((parentRow == null)) {
				return null;
			}
			return new CondTest_FitnessType_InfoRow(parentRow);
		}
		
		/// <summary>
		/// Gets the child rows over the named relation and wraps each one in a new
		/// ConditionPlanTestsRow at the same index. For example, three children give an array of
		/// length 3, with ret[0] wrapping rows[0]. No children give an empty array. Each call
		/// builds new wrappers, so two calls return different arrays over the same rows.
		/// </summary>
		public ConditionPlanTestsRow[] GetConditionPlanTestsRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - ConditionPlanTests");
			int cnt = rows.Length;
			ConditionPlanTestsRow[] ret = new ConditionPlanTestsRow [cnt];
			for (int i = 0; (i < cnt); i = (i + 1)) {
				ret[i] = new ConditionPlanTestsRow(rows[i]);
			}
			return ret;
		}
		
		/// <summary>
		/// Holds the same literal that GetConditionPlanTestsRows uses. A rename has to change both.
		/// </summary>
		public static string RelationNameFitTests___ConditionPlanTests {
			get {
				return "FitTests - ConditionPlanTests";
			}
		}
		
		/// <summary>
		/// Same pattern over "FitTests - FitTestConduct": one new wrapper per child row, in the
		/// order the row returns them.
		/// </summary>
		public FitTestConductRow[] GetFitTestConductRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - FitTestConduct");
			int cnt = rows.Length;
			FitTestConductRow[] ret = new FitTestConductRow [cnt];
			for (int i = 0; (i < cnt); i = (i + 1)) {
				ret[i] = new FitTestConductRow(rows[i]);
			}
			return ret;
		}
		
		/// <summary>
		/// Must match the literal in GetFitTestConductRows.
		/// </summary>
		public static string RelationNameFitTests___FitTestConduct {
			get {
				return "FitTests - FitTestConduct";
			}
		}
		
		/// <summary>
		/// Same pattern over "FitTests - FitTestImages". The array length always equals the number
		/// of child rows found.
		/// </summary>
		public FitTestImagesRow[] GetFitTestImagesRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - FitTestImages");
			int cnt = rows.Length;
			FitTestImagesRow[] ret = new FitTestImagesRow [cnt];
			for (int i = 0; (i < cnt); i = (i + 1)) {
				ret[i] = new FitTestImagesRow(rows[i]);
			}
			return ret;
		}
		
		/// <summary>
		/// Must match the literal in GetFitTestImagesRows.
		/// </summary>
		public static string RelationNameFitTests___FitTestImages {
			get {
				return "FitTests - FitTestImages";
			}
		}
		
		/// <summary>
		/// Same pattern over "FitTests - FitTestResources", with one FitTestResourcesRow per child
		/// row.
		/// </summary>
		public FitTestResourcesRow[] GetFitTestResourcesRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - FitTestResources");
			int cnt = rows.Length;
			FitTestResourcesRow[] ret = new FitTestResourcesRow [cnt];
			for (int i = 0; (i < cnt); i = (i + 1)) {
				ret[i] = new FitTestResourcesRow(rows[i]);
			}
			return ret;
		}
		
		/// <summary>
		/// Must match the literal in GetFitTestResourcesRows.
		/// </summary>
		public static string RelationNameFitTests___FitTestResources {
			get {
				return "FitTests - FitTestResources";
			}
		}
		
		/// <summary>
		/// Same pattern over "FitTests - FitTestUOMmetrics". FitTestUOMmetricsRow.GetFitTestsRow
		/// walks the same relation the other way.
		/// </summary>
		public FitTestUOMmetricsRow[] GetFitTestUOMmetricsRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTests - FitTestUOMmetrics");
			int cnt = rows.Length;
			FitTestUOMmetricsRow[] ret = new FitTestUOMmetricsRow [cnt];
			for (int i = 0; (i < cnt); i = (i + 1)) {
				ret[i] = new FitTestUOMmetricsRow(rows[i]);
			}
			return ret;
		}
		
		/// <summary>
		/// Also used as a literal in FitTestUOMmetricsRow.GetFitTestsRow, so a rename touches three
		/// places.
		/// </summary>
		public static string RelationNameFitTests___FitTestUOMmetrics {
			get {
				return "FitTests - FitTestUOMmetrics";
			}
		}
	}
	
	/// <summary>
	/// Typed view of a FitTestUOMmetrics row. It has four fields at positions 0 to 3, a parent link
	/// to FitTests and child rows in FitTestGender.
	/// </summary>
	public class FitTestUOMmetricsRow {
		
		/// <summary>
		/// The only state. All reads and writes go straight to this row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal FitTestUOMmetricsRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null for a null row or for a row that fails the "FitTestUOMmetrics" rowset
		/// check. Otherwise it wraps the row.
		/// </summary>
		public static FitTestUOMmetricsRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "FitTestUOMmetrics") == false))) {
				return null;
			}
			return new FitTestUOMmetricsRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "FitTestUOMmetrics";
			}
		}

		/// <summary>
		/// Position 0, cast to int.
		/// </summary>
		public int FitTestUOMmetricKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}
		
		public bool IsFitTestUOMmetricKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		public void SetFitTestUOMmetricKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}
		
		public static string FieldNameFitTestUOMmetricKey {
			get {
				return "FitTestUOMmetricKey";
			}
		}

		/// <summary>
		/// Position 1, cast to int.
		/// </summary>
		public int UOMmetricKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}
		
		public bool IsUOMmetricKeyNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetUOMmetricKeyNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameUOMmetricKey {
			get {
				return "UOMmetricKey";
			}
		}

		/// <summary>
		/// Position 2 here, although FitTestsRow keeps its FitTestKey at position 0. Positions
		/// belong to each rowset, so an accessor cannot be copied between classes without changing
		/// the number.
		/// </summary>
		public int FitTestKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((2))));
			}
			set {
				this._c1DataRow.SetFieldValue((2), value);
			}
		}
		
		public bool IsFitTestKeyNull() {
			return this._c1DataRow.IsFieldValueNull((2));
		}
		
		public void SetFitTestKeyNull() {
			this._c1DataRow.SetFieldValueNull((2));
		}
		
		public static string FieldNameFitTestKey {
			get {
				return "FitTestKey";
			}
		}

		/// <summary>
		/// Position 3, cast to bool. As in FitTestsRow, null and false are separate states.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull((3))));
			}
			set {
				this._c1DataRow.SetFieldValue((3), value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull((3));
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull((3));
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}

		/// <summary>
		/// Walks "FitTests - FitTestUOMmetrics" from child to parent, the reverse of
		/// FitTestsRow.GetFitTestUOMmetricsRows. It returns null when no parent row is found.
		/// </summary>
		public FitTestsRow GetFitTestsRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("FitTests - FitTestUOMmetrics");
			if ((parentRow == null)) {
				return null;
			}
			return new FitTestsRow(parentRow);
		}
		
		/// <summary>
		/// Wraps each child row over "FitTestUOMmetrics - FitTestGender" in a new FitTestGenderRow,
		/// keeping the order. No children give an empty array.
		/// </summary>
		public FitTestGenderRow[] GetFitTestGenderRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("FitTestUOMmetrics - FitTestGender");
			int cnt = rows.Length;
			FitTestGenderRow[] ret = new FitTestGenderRow [cnt];
			for (int i = 0; (i < cnt); i = (i + 1)) {
				ret[i] = new FitTestGenderRow(rows[i]);
			}
			return ret;
		}
		
		/// <summary>
		/// Must match the literal in GetFitTestGenderRows.
		/// </summary>
		public static string RelationNameFitTestUOMmetrics___FitTestGender {
			get {
				return "FitTestUOMmetrics - FitTestGender";
			}
		}
	}
	
	/// <summary>
	/// Typed view of a RecupEvent_Athlete_Info row. It has six fields, no parent method and one
	/// child relation to RecupEvents.
	/// </summary>
	public class RecupEvent_Athlete_InfoRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal RecupEvent_Athlete_InfoRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row or for a row outside "RecupEvent_Athlete_Info".
		/// </summary>
		public static RecupEvent_Athlete_InfoRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "RecupEvent_Athlete_Info") == false))) {
				return null;
			}
			return new RecupEvent_Athlete_InfoRow(row);
		}

		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}

		public static string TableName {
			get {
				return "RecupEvent_Athlete_Info";
			}
		}
		
		/// <summary>
		/// Position 0, cast to int. RecupEventsRow keeps a field of the same name at position 1.
		/// </summary>
		public int TestGroupSubjectKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}
		
		public bool IsTestGroupSubjectKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		public void SetTestGroupSubjectKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}

		public static string FieldNameTestGroupSubjectKey {
			get {
				return "TestGroupSubjectKey";
			}
		}

		/// <summary>
		/// Position 1, cast to string.
		/// </summary>
		public string AthleteName {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}
		
		public bool IsAthleteNameNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetAthleteNameNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameAthleteName {
			get {
				return "AthleteName";
			}
		}

		/// <summary>
		/// Position 2, cast to string.
		/// </summary>
		public string TestGroupName {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((2))));
			}
			set {
				this._c1DataRow.SetFieldValue((2), value);
			}
		}
		
		public bool IsTestGroupNameNull() {
			return this._c1DataRow.IsFieldValueNull((2));
		}

		public void SetTestGroupNameNull() {
			this._c1DataRow.SetFieldValueNull((2));
		}
		
		public static string FieldNameTestGroupName {
			get {
				return "TestGroupName";
			}
		}

		/// <summary>
		/// Position 3, cast to DateTime. DateTime is a value type, so the getter cannot return null
		/// for an empty field; test IsGroup_Start_DateNull first.
		/// </summary>
		public System.DateTime Group_Start_Date {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull((3))));
			}
			set {
				this._c1DataRow.SetFieldValue((3), value);
			}
		}
		
		public bool IsGroup_Start_DateNull() {
			return this._c1DataRow.IsFieldValueNull((3));
		}
		
		public void SetGroup_Start_DateNull() {
			this._c1DataRow.SetFieldValueNull((3));
		}
		
		/// <summary>
		/// This field name contains spaces while the property name has underscores, so code that
		/// builds field names from property names would not match here.
		/// </summary>
		public static string FieldNameGroup_Start_Date {
			get {
				return "Group Start Date";
			}
		}
		
		/// <summary>
		/// Position 4, cast to string.
		/// </summary>
		public string StudyName {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((4))));
			}
			set {
				this._c1DataRow.SetFieldValue((4), value);
			}
		}
		
		public bool IsStudyNameNull() {
			return this._c1DataRow.IsFieldValueNull((4));
		}
		
		public void SetStudyNameNull() {
			this._c1DataRow.SetFieldValueNull((4));
		}
		
		public static string FieldNameStudyName {
			get {
				return "StudyName";
			}
		}

		/// <summary>
		/// Position 5, the last field, cast to int.
		/// </summary>
		public int AthleteKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((5))));
			}
			set {
				this._c1DataRow.SetFieldValue((5), value);
			}
		}
		
		public bool IsAthleteKeyNull() {
			return this._c1DataRow.IsFieldValueNull((5));
		}
		
		public void SetAthleteKeyNull() {
			this._c1DataRow.SetFieldValueNull((5));
		}
		
		public static string FieldNameAthleteKey {
			get {
				return "AthleteKey";
			}
		}

		/// <summary>
		/// Wraps each child row over "RecupEvent_Athlete_Info - RecupEvents" in a new
		/// RecupEventsRow at the same index. RecupEventsRow.GetRecupEvent_Athlete_InfoRow walks
		/// this relation the other way.
		/// </summary>
		public RecupEventsRow[] GetRecupEventsRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("RecupEvent_Athlete_Info - RecupEvents");
			int cnt = rows.Length;
			RecupEventsRow[] ret = new RecupEventsRow [cnt];
			for (int i = 0; (i < cnt); i = (i + 1)) {
				ret[i] = new RecupEventsRow(rows[i]);
			}
			return ret;
		}
		
		/// <summary>
		/// Must match the literal in GetRecupEventsRows and in
		/// RecupEventsRow.GetRecupEvent_Athlete_InfoRow.
		/// </summary>
		public static string RelationNameRecupEvent_Athlete_Info___RecupEvents {
			get {
				return "RecupEvent_Athlete_Info - RecupEvents";
			}
		}
	}

	/// <summary>
	/// Typed view of a RecupEvent_graph row with four fields and no relation methods. No class here
	/// returns it from a relation, so wrappers come from Obj.
	/// </summary>
	public class RecupEvent_graphRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal RecupEvent_graphRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row or for a row outside "RecupEvent_graph".
		/// </summary>
		public static RecupEvent_graphRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "RecupEvent_graph") == false))) {
				return null;
			}
			return new RecupEvent_graphRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "RecupEvent_graph";
			}
		}

		/// <summary>
		/// Position 0, cast to int.
		/// </summary>
		public int RecupEventKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}
		
		public bool IsRecupEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		public void SetRecupEventKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}
		
		public static string FieldNameRecupEventKey {
			get {
				return "RecupEventKey";
			}
		}

		/// <summary>
		/// Position 1, cast to string.
		/// </summary>
		public string AthleteName {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}
		
		public bool IsAthleteNameNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetAthleteNameNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameAthleteName {
			get {
				return "AthleteName";
			}
		}

		/// <summary>
		/// Position 2, cast to DateTime. It cannot report an empty field itself; use
		/// IsEventDateNull.
		/// </summary>
		public System.DateTime EventDate {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull((2))));
			}
			set {
				this._c1DataRow.SetFieldValue((2), value);
			}
		}
		
		public bool IsEventDateNull() {
			return this._c1DataRow.IsFieldValueNull((2));
		}
		
		public void SetEventDateNull() {
			this._c1DataRow.SetFieldValueNull((2));
		}
		
		public static string FieldNameEventDate {
			get {
				return "EventDate";
			}
		}

		/// <summary>
		/// Position 3, cast to double. The cast unboxes, so a stored float or decimal would throw
		/// rather than convert.
		/// </summary>
		public double Avg_score {
			get {
				return ((double)(this._c1DataRow.GetFieldValueNotNull((3))));
			}
			set {
				this._c1DataRow.SetFieldValue((3), value);
			}
		}
		
		public bool IsAvg_scoreNull() {
			return this._c1DataRow.IsFieldValueNull((3));
		}
		
		public void SetAvg_scoreNull() {
			this._c1DataRow.SetFieldValueNull((3));
		}
		
		public static string FieldNameAvg_score {
			get {
				return "Avg_score";
			}
		}
	}

	/// <summary>
	/// Typed view of a RecupEvent_Score row. It has three fields and one parent link to
	/// RecupEventTypes.
	/// </summary>
	public class RecupEvent_ScoreRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal RecupEvent_ScoreRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row or for a row outside "RecupEvent_Score".
		/// </summary>
		public static RecupEvent_ScoreRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "RecupEvent_Score") == false))) {
				return null;
			}
			return new RecupEvent_ScoreRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "RecupEvent_Score";
			}
		}
		
		/// <summary>
		/// Position 0, cast to int.
		/// </summary>
		public int RecupEventTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}
		
		public bool IsRecupEventTypeKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		public void SetRecupEventTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}
		
		public static string FieldNameRecupEventTypeKey {
			get {
				return "RecupEventTypeKey";
			}
		}
		
		/// <summary>
		/// Position 1, cast to int.
		/// </summary>
		public int RecupTypeScoreKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}

		public bool IsRecupTypeScoreKeyNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetRecupTypeScoreKeyNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameRecupTypeScoreKey {
			get {
				return "RecupTypeScoreKey";
			}
		}
		
		/// <summary>
		/// Position 2, cast to string.
		/// </summary>
		public string RecupTypeScoreDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((2))));
			}
			set {
				this._c1DataRow.SetFieldValue((2), value);
			}
		}
		
		public bool IsRecupTypeScoreDescNull() {
			return this._c1DataRow.IsFieldValueNull((2));
		}
		
		public void SetRecupTypeScoreDescNull() {
			this._c1DataRow.SetFieldValueNull((2));
		}

		public static string FieldNameRecupTypeScoreDesc {
			get {
				return "RecupTypeScoreDesc";
			}
		}
		
		/// <summary>
		/// Walks "RecupEventTypes - RecupEvent_Score" to the parent row. It returns null when there
		/// is none.
		/// </summary>
		public RecupEventTypesRow GetRecupEventTypesRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("RecupEventTypes - RecupEvent_Score");
			if ((parentRow == null)) {
				return null;
			}
			return new RecupEventTypesRow(parentRow);
		}
	}

	/// <summary>
	/// Typed view of a Recupevent_status row. It has two fields and no relation methods.
	/// </summary>
	public class Recupevent_statusRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Recupevent_statusRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row or for a row outside "Recupevent_status".
		/// </summary>
		public static Recupevent_statusRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "Recupevent_status") == false))) {
				return null;
			}
			return new Recupevent_statusRow(row);
		}

		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Recupevent_status";
			}
		}

		/// <summary>
		/// Position 0, cast to int. The property and field name EvenStatusKey differ from
		/// EventStatusDesc at position 1.
		/// </summary>
		public int EvenStatusKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}
		
		public bool IsEvenStatusKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		public void SetEvenStatusKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}
		
		public static string FieldNameEvenStatusKey {
			get {
				return "EvenStatusKey";
			}
		}

		/// <summary>
		/// Position 1, cast to string.
		/// </summary>
		public string EventStatusDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}
		
		public bool IsEventStatusDescNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetEventStatusDescNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameEventStatusDesc {
			get {
				return "EventStatusDesc";
			}
		}
	}

	/// <summary>
	/// Typed view of a RecupEvent_TypeInfo row with two fields. Its parent is RecupEventTypes,
	/// reached through a different relation name than the one RecupEvent_ScoreRow uses.
	/// </summary>
	public class RecupEvent_TypeInfoRow {
		private C1.Data.C1DataRow _c1DataRow;
		internal RecupEvent_TypeInfoRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row or for a row outside "RecupEvent_TypeInfo".
		/// </summary>
		public static RecupEvent_TypeInfoRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) || (row.CheckFullRowsetName("", "RecupEvent_TypeInfo") == false))) {
				return null;
			}
			return new RecupEvent_TypeInfoRow(row);
		}

		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "RecupEvent_TypeInfo";
			}
		}
		
		/// <summary>
		/// Position 0, cast to int.
		/// </summary>
		public int RecupEventTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}

		public bool IsRecupEventTypeKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		public void SetRecupEventTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}
		
		public static string FieldNameRecupEventTypeKey {
			get {
				return "RecupEventTypeKey";
			}
		}

		/// <summary>
		/// Position 1, cast to string.
		/// </summary>
		public string RecupTypeDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}

		public bool IsRecupTypeDescNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetRecupTypeDescNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameRecupTypeDesc {
			get {
				return "RecupTypeDesc";
			}
		}

		/// <summary>
		/// Walks "RecupEventTypes - RecupEvent_TypeInfo" to the parent row. It returns null when no
		/// parent is found.
		/// </summary>
		public RecupEventTypesRow GetRecupEventTypesRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("RecupEventTypes - RecupEvent_TypeInfo");
			if ((parentRow == null)) {
				return null;
			}
			return new RecupEventTypesRow(parentRow);
		}
	}

	/// <summary>
	/// Typed view of a RecupEvent_Types row with two fields and no relation methods. It is a
	/// different class from RecupEventTypesRow, which is what the relation methods in this file
	/// return.
	/// </summary>
	public class RecupEvent_TypesRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal RecupEvent_TypesRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row or for a row outside "RecupEvent_Types".
		/// </summary>
		public static RecupEvent_TypesRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "RecupEvent_Types") == false))) {
				return null;
			}
			return new RecupEvent_TypesRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "RecupEvent_Types";
			}
		}

		/// <summary>
		/// Position 0, cast to int.
		/// </summary>
		public int RecupTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}
		
		public bool IsRecupTypeKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		public void SetRecupTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}
		
		public static string FieldNameRecupTypeKey {
			get {
				return "RecupTypeKey";
			}
		}

		/// <summary>
		/// Position 1, cast to string.
		/// </summary>
		public string RecupTypeDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}
		
		public bool IsRecupTypeDescNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetRecupTypeDescNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameRecupTypeDesc {
			get {
				return "RecupTypeDesc";
			}
		}
	}

	/// <summary>
	/// Typed view of a RecupEvents row. It has seven fields at positions 0 to 6, a parent in
	/// RecupEvent_Athlete_Info and children in RecupEventTypes.
	/// </summary>
	public class RecupEventsRow {

		private C1.Data.C1DataRow _c1DataRow;

		internal RecupEventsRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row or for a row outside "RecupEvents".
		/// </summary>
		public static RecupEventsRow Obj(C1.Data.C1DataRow row) {
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "RecupEvents") == false))) {
				return null;
			}
			return new RecupEventsRow(row);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "RecupEvents";
			}
		}

		/// <summary>
		/// Position 0, cast to int.
		/// </summary>
		public int RecupEventKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((0))));
			}
			set {
				this._c1DataRow.SetFieldValue((0), value);
			}
		}
		
		public bool IsRecupEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull((0));
		}
		
		public void SetRecupEventKeyNull() {
			this._c1DataRow.SetFieldValueNull((0));
		}
		
		public static string FieldNameRecupEventKey {
			get {
				return "RecupEventKey";
			}
		}

		/// <summary>
		/// Position 1, cast to int.
		/// </summary>
		public int TestGroupSubjectKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((1))));
			}
			set {
				this._c1DataRow.SetFieldValue((1), value);
			}
		}
		
		public bool IsTestGroupSubjectKeyNull() {
			return this._c1DataRow.IsFieldValueNull((1));
		}
		
		public void SetTestGroupSubjectKeyNull() {
			this._c1DataRow.SetFieldValueNull((1));
		}
		
		public static string FieldNameTestGroupSubjectKey {
			get {
				return "TestGroupSubjectKey";
			}
		}
		
		/// <summary>
		/// Position 2, cast to bool. Null and false are separate states.
		/// </summary>
		public bool ActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull((2))));
			}
			set {
				this._c1DataRow.SetFieldValue((2), value);
			}
		}

		public bool IsActiveFlagNull() {
			return this._c1DataRow.IsFieldValueNull((2));
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull((2));
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}

		/// <summary>
		/// Position 3, cast to DateTime. EventTime at position 5 is a separate field, so setting
		/// one leaves the other unchanged.
		/// </summary>
		public System.DateTime EventDate {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull((3))));
			}
			set {
				this._c1DataRow.SetFieldValue((3), value);
			}
		}

		public bool IsEventDateNull() {
			return this._c1DataRow.IsFieldValueNull((3));
		}
		
		public void SetEventDateNull() {
			this._c1DataRow.SetFieldValueNull((3));
		}
		
		public static string FieldNameEventDate {
			get {
				return "EventDate";
			}
		}

		/// <summary>
		/// Position 4, cast to string.
		/// </summary>
		public string Notes {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull((4))));
			}
			set {
				this._c1DataRow.SetFieldValue((4), value);
			}
		}
		
		public bool IsNotesNull() {
			return this._c1DataRow.IsFieldValueNull((4));
		}
		
		public void SetNotesNull() {
			this._c1DataRow.SetFieldValueNull((4));
		}
		
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}

		/// <summary>
		/// Position 5, cast to DateTime. Test IsEventTimeNull before reading, because a DateTime
		/// cannot carry null.
		/// </summary>
		public System.DateTime EventTime {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull((5))));
			}
			set {
				this._c1DataRow.SetFieldValue((5), value);
			}
		}
		
		public bool IsEventTimeNull() {
			return this._c1DataRow.IsFieldValueNull((5));
		}
		
		public void SetEventTimeNull() {
			this._c1DataRow.SetFieldValueNull((5));
		}
		
		public static string FieldNameEventTime {
			get {
				return "EventTime";
			}
		}

		/// <summary>
		/// Position 6, read and written as a plain int.
		/// </summary>
		public int EventStatus {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull((6))));
			}
			set {
				this._c1DataRow.SetFieldValue((6), value);
			}
		}
		
		public bool IsEventStatusNull() {
			return this._c1DataRow.IsFieldValueNull((6));
		}
		
		public void SetEventStatusNull() {
			this._c1DataRow.SetFieldValueNull((6));
		}
		
		public static string FieldNameEventStatus {
			get {
				return "EventStatus";
			}
		}
		
		/// <summary>
		/// Walks "RecupEvent_Athlete_Info - RecupEvents" from this row to its parent. It returns
		/// null when no parent is found.
		/// </summary>
		public RecupEvent_Athlete_InfoRow GetRecupEvent_Athlete_InfoRow() {
			C1.Data.C1DataRow parentRow = this._c1DataRow.GetParentRow("RecupEvent_Athlete_Info - RecupEvents");
			if ((parentRow == null)) {
				return null;
			}
			return new RecupEvent_Athlete_InfoRow(parentRow);
		}
		
		/// <summary>
		/// Wraps each child row over "RecupEvents - RecupEventTypes" in a new RecupEventTypesRow,
		/// keeping the order. No children give an empty array.
		/// </summary>
		public RecupEventTypesRow[] GetRecupEventTypesRows() {
			C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("RecupEvents - RecupEventTypes");
			int cnt = rows.Length;
			RecupEventTypesRow[] ret = new RecupEventTypesRow [cnt];
			for (int i = 0; (i < cnt); i = (i + 1)) {
				ret[i] = new RecupEventTypesRow(rows[i]);
			}
			return ret;
		}
		
		/// <summary>
		/// Must match the literal in GetRecupEventTypesRows.
		/// </summary>
		public static string RelationNameRecupEvents___RecupEventTypes {
			get {
				return "RecupEvents - RecupEventTypes";
			}
		}
	}
}
