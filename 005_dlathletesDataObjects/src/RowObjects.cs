using System;
using C1.Data;

namespace dl_athletes.DataObjects
{
	/// <summary>
	/// Wraps one row of the study test groups rowset and reads every column by fixed position, so
	/// the column order in the data schema must stay 0 StudyTestGroupKey, 1 StudyKey, 2 StudyName,
	/// 3 TestGroupName, 4 the combined name.
	/// </summary>
	public class Ath_StudyTestGroupsRow
	{
		/// <summary>
		/// Set once by the constructor and never replaced; all field access goes straight to this
		/// row, so edits change the shared row, not a copy.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal so that outside code goes through Obj, which checks the rowset name first;
		/// inside the assembly this constructor skips that check.
		/// </summary>
		internal Ath_StudyTestGroupsRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_StudyTestGroupsRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("", "Ath_StudyTestGroups")) ? new Ath_StudyTestGroupsRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableName
        {	get {	return "Ath_StudyTestGroups";	}	}

		///<summary>Property returns name of column with StudyTestGroupKey data.</summary>
		///<remarks>StudyTestGroupKey of study test group in database</remarks>
        public static string FieldNameStudyTestGroupKey
        {	get {	return "StudyTestGroupKey";	}	}
		#endregion
		
		#region Direct access to fields
		///<summary>StudyTestGroupKey of study test group in database</summary>
		///<remarks>StudyTestGroupKey of study test group in database</remarks>
		public int StudyTestGroupKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Writes by column position; if the schema order changes, the write lands in the wrong
			// column without any error.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check this before reading StudyTestGroupKey, because that getter uses
		/// GetFieldValueNotNull and the int cast cannot hold a null value.
		/// </summary>
		public bool IsStudyTestGroupKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Marks the key column as null; reading StudyTestGroupKey afterwards without checking
		/// IsStudyTestGroupKeyNull first is not supported.
		/// </summary>
		public void SetStudyTestGroupKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with StudyKey data.</summary>
		///<remarks>Study identifier</remarks>
        public static string FieldNameStudyKey
        {	get {	return "StudyKey";	}	}

		///<summary>Study identifier</summary>
		///<remarks>Study identifier</remarks>
		public int StudyKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			// Position 1 must stay StudyKey for this setter and the getter to agree with the
			// FieldNameStudyKey column name.
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		/// <summary>
		/// Call before reading StudyKey, since the int getter has no way to report a null.
		/// </summary>
		public bool IsStudyKeyNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetStudyKeyNull()
		{	_c1DataRow.SetFieldValueNull(1); }

		///<summary>Property returns name of column with StudyName data.</summary>
		///<remarks>Name of study</remarks>
        public static string FieldNameStudyName
        {	get {	return "StudyName";	}	}

		///<summary>Name of study</summary>
		///<remarks>Name of study</remarks>
		public string StudyName
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			// The value is written as given; a null string here is passed through to the row
			// unchanged.
			set {	_c1DataRow.SetFieldValue(2, value);	}	}	

		/// <summary>
		/// Use this to tell a null StudyName apart before reading, since the getter relies on
		/// GetFieldValueNotNull.
		/// </summary>
		public bool IsStudyNameNull()
		{	return _c1DataRow.IsFieldValueNull(2); }

		public void SetStudyNameNull()
		{	_c1DataRow.SetFieldValueNull(2); }

		///<summary>Property returns name of column with TestGroupName data.</summary>
		///<remarks>Name of study test group</remarks>
        public static string FieldNameTestGroupName
        {	get {	return "TestGroupName";	}	}

		///<summary>Name of study test group</summary>
		///<remarks>Name of study test group</remarks>
		public string TestGroupName
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			// Position 3 is TestGroupName; keep it in step with the column order the index-based
			// getters assume.
			set {	_c1DataRow.SetFieldValue(3, value);	}	}	

		public bool IsTestGroupNameNull()
		{	return _c1DataRow.IsFieldValueNull(3); }

		public void SetTestGroupNameNull()
		{	_c1DataRow.SetFieldValueNull(3); }

		///<summary>Property returns name of column with Study TestGroup Name data.</summary>
		///<remarks>Name of study and names of study test groups</remarks>
        public static string FieldNameStudy_TestGroup_Name
        {	get {	return "Study TestGroup Name";	}	}

		///<summary>Name of study - Name of study test group</summary>
		///<remarks>Combination: Study - Test Group Name</remarks>
		public string Study_TestGroup_Name
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			// The column name for this field contains spaces, so code that builds expressions from
			// FieldNameStudy_TestGroup_Name may need to bracket it.
			set {	_c1DataRow.SetFieldValue(4, value);	}	}	

		/// <summary>
		/// Check before reading Study_TestGroup_Name to avoid reading a null through the not-null
		/// accessor.
		/// </summary>
		public bool IsStudy_TestGroup_NameNull()
		{	return _c1DataRow.IsFieldValueNull(4); }

		public void SetStudy_TestGroup_NameNull()
		{	_c1DataRow.SetFieldValueNull(4); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Wraps a row of Ath_DietReadingPlan with columns by position 0 ReadingPlanKey, 1
	/// ReadingPlanName, 2 UOMClassKey; the rowset check in Obj uses an empty schema name.
	/// </summary>
	public class Ath_DietReadingPlanRow
	{
		/// <summary>
		/// The wrapped row is shared with the data set; this class holds no copy of the values.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Only reachable inside the assembly; outside callers use Obj so that rows from other
		/// rowsets are turned away with null.
		/// </summary>
		internal Ath_DietReadingPlanRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_DietReadingPlanRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("", "Ath_DietReadingPlan")) ? new Ath_DietReadingPlanRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableName
        {	get {	return "Ath_DietReadingPlan";	}	}

		///<summary>Property returns name of column with ReadingPlanKey data.</summary>
		///<remarks>Reading Plan Key in the database</remarks>
        public static string FieldNameReadingPlanKey
        {	get {	return "ReadingPlanKey";	}	}

		///<summary>Reading Plan Key column from Ath_DietReadingPlan</summary>
		///<remarks>Reading Plan Key column from Ath_DietReadingPlan</remarks>
		public int ReadingPlanKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Writes by index 0; the schema must keep ReadingPlanKey first.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check this first, as ReadingPlanKey casts to int and cannot carry a null.
		/// </summary>
		public bool IsReadingPlanKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetReadingPlanKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with ReadingPlanName data.</summary>
		///<remarks>Reading Plan Name in the Ath_DietReadingPlan</remarks>
        public static string FieldNameReadingPlanName
        {	get {	return "ReadingPlanName";	}	}

		///<summary>Reading plan name column from Ath_DietReadingPlan</summary>
		///<remarks>Reading plan name column from Ath_DietReadingPlan</remarks>
		public string ReadingPlanName
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			// Index 1 must remain ReadingPlanName for these accessors to stay correct.
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsReadingPlanNameNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetReadingPlanNameNull()
		{	_c1DataRow.SetFieldValueNull(1); }

		///<summary>Property returns name of column with UOMClassKey data.</summary>
		///<remarks>UOMClassKey of the unit of measure class that should be used on reading plan</remarks>
        public static string FieldNameUOMClassKey
        {	get {	return "UOMClassKey";	}	}

		///<summary>Unit of measure class to use on this reading plan</summary>
		///<remarks>Unit of measure class to use on this reading plan</remarks>
		public int UOMClassKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			// Changing UOMClassKey changes which parent GetAth_UOMclassesRow finds.
			set {	_c1DataRow.SetFieldValue(2, value);	}	}	

		/// <summary>
		/// A null UOMClassKey also means GetAth_UOMclassesRow has no parent to return.
		/// </summary>
		public bool IsUOMClassKeyNull()
		{	return _c1DataRow.IsFieldValueNull(2); }

		public void SetUOMClassKeyNull()
		{	_c1DataRow.SetFieldValueNull(2); }
		#endregion
		
		#region Navigation methods
		public Ath_UOMclassesRow GetAth_UOMclassesRow()
		{
			// The relation is looked up by its name string, the parent table name, a
			// space-hyphen-space, then the child table name; renaming either table or the relation
			// in the schema makes this return null rather than fail at compile time.
			C1DataRow row = _c1DataRow.GetParentRow("Ath_UOMclasses - Ath_DietReadingPlan");
			// A missing parent, such as a null UOMClassKey or a key with no matching class row,
			// yields null, so callers must check before use.
			return (row)!=null ? new Ath_UOMclassesRow(row) : null;	
		}

		#endregion
	
	}

	/// <summary>
	/// Wraps an AthleteJournal row; positions are 0 key, 1 title, 2 AthleteKey, 3 notes, 4
	/// JournalDate, and the rowset check uses an empty schema name.
	/// </summary>
	public class AthleteJournalRow
	{
		/// <summary>
		/// All reads and writes go to this shared row; no values are cached in the wrapper.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal, so external code must use Obj, which returns null for rows of any other
		/// rowset.
		/// </summary>
		internal AthleteJournalRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static AthleteJournalRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("", "AthleteJournal")) ? new AthleteJournalRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableName
        {	get {	return "AthleteJournal";	}	}

		///<summary>Property returns name of column with AthleteJournalKey data.</summary>
		///<remarks>AthleteJournalKey of athlete in the database.</remarks>
        public static string FieldNameAthleteJournalKey
        {	get {	return "AthleteJournalKey";	}	}

		///<summary>AthleteJournalKey of athlete to edit.</summary>
		///<remarks>AthleteJournalKey of athlete to edit.</remarks>
		public int AthleteJournalKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Writes the key at index 0; keep this order matched with the schema.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading AthleteJournalKey, since its getter cannot return null.
		/// </summary>
		public bool IsAthleteJournalKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetAthleteJournalKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with JournalTitle data.</summary>
		///<remarks>Title of athlete journal.</remarks>
        public static string FieldNameJournalTitle
        {	get {	return "JournalTitle";	}	}

		///<summary>Title of athlete journal.</summary>
		///<remarks>Title of athlete journal.</remarks>
		public string JournalTitle
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			// Index 1 is the title column; a changed column order breaks this silently.
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsJournalTitleNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetJournalTitleNull()
		{	_c1DataRow.SetFieldValueNull(1); }

		///<summary>Property returns name of column with AthleteKey data.</summary>
		///<remarks>AthleteKey of athlete in the DB.</remarks>
        public static string FieldNameAthleteKey
        {	get {	return "AthleteKey";	}	}

		///<summary>AthleteKey of athlete to edit.</summary>
		///<remarks>AthleteKey of athlete to edit.</remarks>
		public int AthleteKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			// Setting AthleteKey changes which athlete GetAthletesRow navigates to.
			set {	_c1DataRow.SetFieldValue(2, value);	}	}	

		/// <summary>
		/// A null AthleteKey leaves GetAthletesRow without a parent row to return.
		/// </summary>
		public bool IsAthleteKeyNull()
		{	return _c1DataRow.IsFieldValueNull(2); }

		public void SetAthleteKeyNull()
		{	_c1DataRow.SetFieldValueNull(2); }

		///<summary>Property returns name of column with JournalNotes data.</summary>
		///<remarks>Journal notes that athlete writes.</remarks>
        public static string FieldNameJournalNotes
        {	get {	return "JournalNotes";	}	}

		///<summary>Journal notes that athlete writes.</summary>
		///<remarks>Journal notes that athlete writes.</remarks>
		public string JournalNotes
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			// Notes are stored at index 3 as given, including null strings.
			set {	_c1DataRow.SetFieldValue(3, value);	}	}	

		public bool IsJournalNotesNull()
		{	return _c1DataRow.IsFieldValueNull(3); }

		public void SetJournalNotesNull()
		{	_c1DataRow.SetFieldValueNull(3); }

		///<summary>Property returns name of column with JournalDate data.</summary>
		///<remarks>Date athlete creates journal entry.</remarks>
        public static string FieldNameJournalDate
        {	get {	return "JournalDate";	}	}

		///<summary>Date journal entry was created.</summary>
		///<remarks>Date journal entry was created.</remarks>
		public System.DateTime JournalDate
		{	get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(4); }
			// The DateTime is stored as passed, with no conversion of its kind or time zone here.
			set {	_c1DataRow.SetFieldValue(4, value);	}	}	

		/// <summary>
		/// Check before reading JournalDate; DateTime is a value type and the cast fails on a null
		/// value.
		/// </summary>
		public bool IsJournalDateNull()
		{	return _c1DataRow.IsFieldValueNull(4); }

		public void SetJournalDateNull()
		{	_c1DataRow.SetFieldValueNull(4); }
		#endregion
		
		#region Navigation methods
		public AthletesRow GetAthletesRow()
		{
			// The relation name must match the schema text exactly, including the spaces around
			// the hyphen; a mismatch or a missing parent row gives null here.
			C1DataRow row = _c1DataRow.GetParentRow("Athletes - AthleteJournal");
			// Journal entries whose athlete row is absent or whose AthleteKey is null come back
			// without a parent, so the result must be null-checked.
			return (row)!=null ? new AthletesRow(row) : null;	
		}

		#endregion
	
	}

}
namespace dl_athletes.DataObjects.ds_athletes
{
	/// <summary>
	/// Lookup wrapper for Ath_ActivityPlans in the ds_athletes schema, with 0 ActivityPlanKey and 1
	/// ActivityPlanTitle; unlike the classes above it exposes TableViewName instead of TableName.
	/// </summary>
	public class Ath_ActivityPlansRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal so that outside callers go through Obj and its schema and rowset name check.
		/// </summary>
		internal Ath_ActivityPlansRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_ActivityPlansRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_ActivityPlans")) ? new Ath_ActivityPlansRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_ActivityPlans";	}	}

		///<summary>Property returns name of column with ActivityPlanKey data.</summary>
		///<remarks>Activity Plan Key </remarks>
        public static string FieldNameActivityPlanKey
        {	get {	return "ActivityPlanKey";	}	}

		///<summary>Activity plan key in the database</summary>
		///<remarks>Activity plan key in the database</remarks>
		public int ActivityPlanKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Writes by position 0; the schema must keep the key first.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading ActivityPlanKey, whose int getter cannot show a null.
		/// </summary>
		public bool IsActivityPlanKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetActivityPlanKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with ActivityPlanTitle data.</summary>
		///<remarks>Activity Plan Title</remarks>
        public static string FieldNameActivityPlanTitle
        {	get {	return "ActivityPlanTitle";	}	}

		///<summary>Name of the activity plan</summary>
		///<remarks>Name of the activity plan</remarks>
		public string ActivityPlanTitle
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsActivityPlanTitleNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetActivityPlanTitleNull()
		{	_c1DataRow.SetFieldValueNull(1); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Lookup wrapper for ath_bloodtypes in ds_athletes; the lower-case class and table names are
	/// matched exactly as written in Obj.
	/// </summary>
	public class ath_bloodtypesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; outside code uses Obj so that only ath_bloodtypes rows get wrapped.
		/// </summary>
		internal ath_bloodtypesRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static ath_bloodtypesRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "ath_bloodtypes")) ? new ath_bloodtypesRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "ath_bloodtypes";	}	}

		///<summary>Property returns name of column with BloodTypeKey data.</summary>
		///<remarks>BloodTypeKey of athlete for blood type.</remarks>
        public static string FieldNameBloodTypeKey
        {	get {	return "BloodTypeKey";	}	}

		///<summary>BloodTypeKey</summary>
		///<remarks>BloodTypeKey</remarks>
		public int BloodTypeKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 is BloodTypeKey; keep in step with the schema.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading BloodTypeKey to avoid casting a null.
		/// </summary>
		public bool IsBloodTypeKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetBloodTypeKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with Blood Type data.</summary>
		///<remarks>Athletes blood type</remarks>
        public static string FieldNameBlood_Type
        {	get {	return "Blood Type";	}	}

		///<summary>Blood Type</summary>
		///<remarks>Blood Type</remarks>
		public string Blood_Type
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			// The column behind this property is named with a space, as FieldNameBlood_Type shows,
			// while access here is by index 1.
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsBlood_TypeNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetBlood_TypeNull()
		{	_c1DataRow.SetFieldValueNull(1); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_BodyType_E, a rowset separate from Ath_BodyTypes with the same two columns; Obj
	/// accepts only rows of its own rowset, so the two wrappers are not interchangeable.
	/// </summary>
	public class Ath_BodyType_ERow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; use Obj from outside so the rowset name is checked.
		/// </summary>
		internal Ath_BodyType_ERow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_BodyType_ERow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_BodyType_E")) ? new Ath_BodyType_ERow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_BodyType_E";	}	}

		///<summary>Property returns name of column with BodyTypeKey data.</summary>
		///<remarks>Body type key </remarks>
        public static string FieldNameBodyTypeKey
        {	get {	return "BodyTypeKey";	}	}

		///<summary>Key to select in athlete body type</summary>
		///<remarks>Key to select in athlete body type</remarks>
		public int BodyTypeKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 must remain BodyTypeKey.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading BodyTypeKey, whose int cast cannot take a null.
		/// </summary>
		public bool IsBodyTypeKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetBodyTypeKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with BodyTypeDesc data.</summary>
		///<remarks>Body type description</remarks>
        public static string FieldNameBodyTypeDesc
        {	get {	return "BodyTypeDesc";	}	}

		///<summary>Description of athlete body type</summary>
		///<remarks>Description of athlete body type</remarks>
		public string BodyTypeDesc
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsBodyTypeDescNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetBodyTypeDescNull()
		{	_c1DataRow.SetFieldValueNull(1); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_BodyTypes in ds_athletes, with 0 BodyTypeKey and 1 BodyTypeDesc.
	/// </summary>
	public class Ath_BodyTypesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; external callers use Obj, which returns null for other rowsets.
		/// </summary>
		internal Ath_BodyTypesRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_BodyTypesRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_BodyTypes")) ? new Ath_BodyTypesRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_BodyTypes";	}	}

		///<summary>Property returns name of column with BodyTypeKey data.</summary>
		///<remarks>Body Type Key </remarks>
        public static string FieldNameBodyTypeKey
        {	get {	return "BodyTypeKey";	}	}

		///<summary>Key for body type</summary>
		///<remarks>Key for body type</remarks>
		public int BodyTypeKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Writes by index 0; keep the key first in the schema.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading BodyTypeKey.
		/// </summary>
		public bool IsBodyTypeKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetBodyTypeKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with BodyTypeDesc data.</summary>
		///<remarks>Body Type Description </remarks>
        public static string FieldNameBodyTypeDesc
        {	get {	return "BodyTypeDesc";	}	}

		///<summary>Description for body type</summary>
		///<remarks>Description for body type</remarks>
		public string BodyTypeDesc
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsBodyTypeDescNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetBodyTypeDescNull()
		{	_c1DataRow.SetFieldValueNull(1); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_Equip_Exer with 0 key, 1 equipment text, 2 exercise text, 3 combined text; two of
	/// the column names contain spaces.
	/// </summary>
	public class Ath_Equip_ExerRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; use Obj from outside so the rowset name is checked.
		/// </summary>
		internal Ath_Equip_ExerRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_Equip_ExerRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_Equip_Exer")) ? new Ath_Equip_ExerRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_Equip_Exer";	}	}

		///<summary>Property returns name of column with EquipmentExcerciseKey data.</summary>
		///<remarks>Equipment and Excercise Key </remarks>
        public static string FieldNameEquipmentExcerciseKey
        {	get {	return "EquipmentExcerciseKey";	}	}

		///<summary>Key to select equipment and excercises</summary>
		///<remarks>Key to select equipment and excercises</remarks>
		public int EquipmentExcerciseKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 is the key column; a reordered schema breaks every accessor here.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading EquipmentExcerciseKey to avoid casting a null.
		/// </summary>
		public bool IsEquipmentExcerciseKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetEquipmentExcerciseKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with Equipment Desc data.</summary>
		///<remarks>Description of Equipment</remarks>
        public static string FieldNameEquipment_Desc
        {	get {	return "Equipment Desc";	}	}

		///<summary>Description of Equipment</summary>
		///<remarks>Description of Equipment</remarks>
		public string Equipment_Desc
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			// Index 1 column is named with a space, as FieldNameEquipment_Desc returns.
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsEquipment_DescNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetEquipment_DescNull()
		{	_c1DataRow.SetFieldValueNull(1); }

		///<summary>Property returns name of column with Exercise Desc data.</summary>
		///<remarks>Description of Excercise</remarks>
        public static string FieldNameExercise_Desc
        {	get {	return "Exercise Desc";	}	}

		///<summary>Description of Excercise</summary>
		///<remarks>Description of Excercise</remarks>
		public string Exercise_Desc
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			// Index 2 column is also named with a space.
			set {	_c1DataRow.SetFieldValue(2, value);	}	}	

		public bool IsExercise_DescNull()
		{	return _c1DataRow.IsFieldValueNull(2); }

		public void SetExercise_DescNull()
		{	_c1DataRow.SetFieldValueNull(2); }

		///<summary>Property returns name of column with EquipmentExcerciseDesc data.</summary>
		///<remarks>Description of combined equipment and exercuse data</remarks>
        public static string FieldNameEquipmentExcerciseDesc
        {	get {	return "EquipmentExcerciseDesc";	}	}

		///<summary>Description of both Equipment and Excercise in one</summary>
		///<remarks>Description of both Equipment and Excercise in one</remarks>
		public string EquipmentExcerciseDesc
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			// Index 3 holds the combined text, written here as given.
			set {	_c1DataRow.SetFieldValue(3, value);	}	}	

		public bool IsEquipmentExcerciseDescNull()
		{	return _c1DataRow.IsFieldValueNull(3); }

		public void SetEquipmentExcerciseDescNull()
		{	_c1DataRow.SetFieldValueNull(3); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_fitnessplans in ds_athletes with 0 ConditionPlanKey, 1 ConditionPlanName, 2
	/// UOMClassKey, and can navigate to its unit of measure class.
	/// </summary>
	public class Ath_fitnessplansRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; outside callers use Obj for the rowset check.
		/// </summary>
		internal Ath_fitnessplansRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_fitnessplansRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_fitnessplans")) ? new Ath_fitnessplansRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_fitnessplans";	}	}

		///<summary>Property returns name of column with ConditionPlanKey data.</summary>
		///<remarks>Condition plan key in the database</remarks>
        public static string FieldNameConditionPlanKey
        {	get {	return "ConditionPlanKey";	}	}

		///<summary>Condition plan key to edit</summary>
		///<remarks>Condition plan key to edit</remarks>
		public int ConditionPlanKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Writes by index 0; the key must stay first.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading ConditionPlanKey.
		/// </summary>
		public bool IsConditionPlanKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetConditionPlanKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with ConditionPlanName data.</summary>
		///<remarks>Name of condition plan </remarks>
        public static string FieldNameConditionPlanName
        {	get {	return "ConditionPlanName";	}	}

		///<summary>Condition plan name column</summary>
		///<remarks>Condition plan name column</remarks>
		public string ConditionPlanName
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsConditionPlanNameNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetConditionPlanNameNull()
		{	_c1DataRow.SetFieldValueNull(1); }

		///<summary>Property returns name of column with UOMClassKey data.</summary>
		///<remarks>Unit of measure class to use for this plan</remarks>
        public static string FieldNameUOMClassKey
        {	get {	return "UOMClassKey";	}	}

		///<summary>Unit of measure class to use</summary>
		///<remarks>Unit of measure class to use</remarks>
		public int UOMClassKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			// Changing UOMClassKey changes the parent found by GetAth_UOMclassesRow.
			set {	_c1DataRow.SetFieldValue(2, value);	}	}	

		/// <summary>
		/// A null here also leaves GetAth_UOMclassesRow with no parent.
		/// </summary>
		public bool IsUOMClassKeyNull()
		{	return _c1DataRow.IsFieldValueNull(2); }

		public void SetUOMClassKeyNull()
		{	_c1DataRow.SetFieldValueNull(2); }
		#endregion
		
		#region Navigation methods
		public Ath_UOMclassesRow GetAth_UOMclassesRow()
		{
			// The relation name differs from the reading plan ones only in its child table part;
			// copying a navigation method between classes without changing this string silently
			// links to the wrong relation.
			C1DataRow row = _c1DataRow.GetParentRow("Ath_UOMclasses - Ath_fitnessplans");
			// Null is returned when the fitness plan has no unit of measure class row, so callers
			// must handle a missing parent.
			return (row)!=null ? new Ath_UOMclassesRow(row) : null;	
		}

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_MealPlans in ds_athletes with 0 MealPlanKey and 1 MealPlanName.
	/// </summary>
	public class Ath_MealPlansRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; external code uses Obj.
		/// </summary>
		internal Ath_MealPlansRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_MealPlansRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_MealPlans")) ? new Ath_MealPlansRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_MealPlans";	}	}

		///<summary>Property returns name of column with MealPlanKey data.</summary>
		///<remarks>Meal Plan Key in the database</remarks>
        public static string FieldNameMealPlanKey
        {	get {	return "MealPlanKey";	}	}

		///<summary>Key for meal plan to show</summary>
		///<remarks>Key for meal plan to show</remarks>
		public int MealPlanKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 must stay MealPlanKey.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading MealPlanKey.
		/// </summary>
		public bool IsMealPlanKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetMealPlanKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with MealPlanName data.</summary>
		///<remarks>Meal Plan Name in the database</remarks>
        public static string FieldNameMealPlanName
        {	get {	return "MealPlanName";	}	}

		///<summary>Name of meal plan</summary>
		///<remarks>Name of meal plan</remarks>
		public string MealPlanName
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsMealPlanNameNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetMealPlanNameNull()
		{	_c1DataRow.SetFieldValueNull(1); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_ReadingPlans in ds_athletes; same columns as Ath_DietReadingPlanRow but a
	/// different rowset and relation name.
	/// </summary>
	public class Ath_ReadingPlansRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; use Obj from outside.
		/// </summary>
		internal Ath_ReadingPlansRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_ReadingPlansRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_ReadingPlans")) ? new Ath_ReadingPlansRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_ReadingPlans";	}	}

		///<summary>Property returns name of column with ReadingPlanKey data.</summary>
		///<remarks>Reading Plan Key in the database</remarks>
        public static string FieldNameReadingPlanKey
        {	get {	return "ReadingPlanKey";	}	}

		///<summary>Reading Plan Key column</summary>
		///<remarks>Reading Plan Key column</remarks>
		public int ReadingPlanKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 must stay ReadingPlanKey.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading ReadingPlanKey.
		/// </summary>
		public bool IsReadingPlanKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetReadingPlanKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with ReadingPlanName data.</summary>
		///<remarks>Reading Plan Name in the database</remarks>
        public static string FieldNameReadingPlanName
        {	get {	return "ReadingPlanName";	}	}

		///<summary>Reading plan name column</summary>
		///<remarks>Reading plan name column</remarks>
		public string ReadingPlanName
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsReadingPlanNameNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetReadingPlanNameNull()
		{	_c1DataRow.SetFieldValueNull(1); }

		///<summary>Property returns name of column with UOMClassKey data.</summary>
		///<remarks>Unit of Measure Class to use in this reading plan</remarks>
        public static string FieldNameUOMClassKey
        {	get {	return "UOMClassKey";	}	}

		///<summary>Unit of Measure Class to use for this plan</summary>
		///<remarks>Unit of Measure Class to use for this plan</remarks>
		public int UOMClassKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			// Changing UOMClassKey changes the parent GetAth_UOMclassesRow returns.
			set {	_c1DataRow.SetFieldValue(2, value);	}	}	

		/// <summary>
		/// A null here leaves GetAth_UOMclassesRow with no parent.
		/// </summary>
		public bool IsUOMClassKeyNull()
		{	return _c1DataRow.IsFieldValueNull(2); }

		public void SetUOMClassKeyNull()
		{	_c1DataRow.SetFieldValueNull(2); }
		#endregion
		
		#region Navigation methods
		public Ath_UOMclassesRow GetAth_UOMclassesRow()
		{
			// This relation name is separate from the one used by the diet reading plan wrapper
			// even though both point at the same parent table.
			C1DataRow row = _c1DataRow.GetParentRow("Ath_UOMclasses - Ath_ReadingPlans");
			// Returns null when no class row matches this plan's UOMClassKey.
			return (row)!=null ? new Ath_UOMclassesRow(row) : null;	
		}

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_Sexes in ds_athletes with 0 Sexkey and 1 SexDesc; the lower-case k in Sexkey
	/// matches the column name as written.
	/// </summary>
	public class Ath_SexesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; external code uses Obj.
		/// </summary>
		internal Ath_SexesRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_SexesRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_Sexes")) ? new Ath_SexesRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_Sexes";	}	}

		///<summary>Property returns name of column with Sexkey data.</summary>
		///<remarks>Key to select athlete sex </remarks>
        public static string FieldNameSexkey
        {	get {	return "Sexkey";	}	}

		///<summary>Key to select athlete sex</summary>
		///<remarks>Key to select athlete sex</remarks>
		public int Sexkey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 must stay Sexkey.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading Sexkey.
		/// </summary>
		public bool IsSexkeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetSexkeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with SexDesc data.</summary>
		///<remarks>Sex Description for athlete profile</remarks>
        public static string FieldNameSexDesc
        {	get {	return "SexDesc";	}	}

		///<summary>Description of Sex</summary>
		///<remarks>Description of Sex</remarks>
		public string SexDesc
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsSexDescNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetSexDescNull()
		{	_c1DataRow.SetFieldValueNull(1); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_Sportplans in ds_athletes with 0 SportPlanKey and 1 SportPlanName.
	/// </summary>
	public class Ath_SportplansRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; use Obj from outside.
		/// </summary>
		internal Ath_SportplansRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_SportplansRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_Sportplans")) ? new Ath_SportplansRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_Sportplans";	}	}

		///<summary>Property returns name of column with SportPlanKey data.</summary>
		///<remarks>Sport plan key </remarks>
        public static string FieldNameSportPlanKey
        {	get {	return "SportPlanKey";	}	}

		///<summary>Key to select sport plan</summary>
		///<remarks>Key to select sport plan</remarks>
		public int SportPlanKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 must stay SportPlanKey.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading SportPlanKey.
		/// </summary>
		public bool IsSportPlanKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetSportPlanKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with SportPlanName data.</summary>
		///<remarks>Sport plan name </remarks>
        public static string FieldNameSportPlanName
        {	get {	return "SportPlanName";	}	}

		///<summary>Sport plan name data</summary>
		///<remarks>Sport plan name data</remarks>
		public string SportPlanName
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsSportPlanNameNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetSportPlanNameNull()
		{	_c1DataRow.SetFieldValueNull(1); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

	/// <summary>
	/// Wraps Ath_SuplPlans in ds_athletes with 0 SupplementPlanKey and 1 SupplementPlanName.
	/// </summary>
	public class Ath_SuplPlansRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		#region Construction
		/// <summary>
		/// Internal; use Obj from outside.
		/// </summary>
		internal Ath_SuplPlansRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		///<summary>Extract Object From C1DataRow.</summary>
		///<remarks>
		///Data row is converted to object only if it belongs to correct rowset. Otherwise function returns null.
		/// Right rowset name must be specified in properties of data adapter that generates current row.
		/// Combination of schema and full object names are checked.
		/// You can inherit from this object and use this function to create more wide rowset.
		///</remarks>
		public static Ath_SuplPlansRow Obj(C1.Data.C1DataRow row)
		{	return (row != null) && (row.CheckFullRowsetName("ds_athletes", "Ath_SuplPlans")) ? new Ath_SuplPlansRow(row) : null;	}
		#endregion
		
		#region Indirect access
		///<summary>Underlying data row.</summary>
		public C1.Data.C1DataRow Row
		{	get {	return _c1DataRow;	}	}

		///<summary>DB object name of row.</summary>
        public static string TableViewName
        {	get {	return "Ath_SuplPlans";	}	}

		///<summary>Property returns name of column with SupplementPlanKey data.</summary>
		///<remarks>Supplement Plan key </remarks>
        public static string FieldNameSupplementPlanKey
        {	get {	return "SupplementPlanKey";	}	}

		///<summary>Supplement plan key for Athlete data</summary>
		///<remarks>Supplement plan key for Athlete data</remarks>
		public int SupplementPlanKey
		{	get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 must stay SupplementPlanKey.
			set {	_c1DataRow.SetFieldValue(0, value);	}	}	

		/// <summary>
		/// Check before reading SupplementPlanKey.
		/// </summary>
		public bool IsSupplementPlanKeyNull()
		{	return _c1DataRow.IsFieldValueNull(0); }

		public void SetSupplementPlanKeyNull()
		{	_c1DataRow.SetFieldValueNull(0); }

		///<summary>Property returns name of column with SupplementPlanName data.</summary>
		///<remarks>Supplement plan name column</remarks>
        public static string FieldNameSupplementPlanName
        {	get {	return "SupplementPlanName";	}	}

		///<summary>Name of supplement plan</summary>
		///<remarks>Name of supplement plan</remarks>
		public string SupplementPlanName
		{	get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set {	_c1DataRow.SetFieldValue(1, value);	}	}	

		public bool IsSupplementPlanNameNull()
		{	return _c1DataRow.IsFieldValueNull(1); }

		public void SetSupplementPlanNameNull()
		{	_c1DataRow.SetFieldValueNull(1); }
		#endregion
		
		#region Navigation methods

		#endregion
	
	}

}
