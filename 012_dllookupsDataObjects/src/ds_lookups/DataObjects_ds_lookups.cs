/*
 * Wraps rows of the ds_lookups data set in typed classes, one per table view: Facts,
 * TestGrp_Types, lu_QuestionGroups and Elements. Each class holds one C1DataRow and reads or
 * writes its columns by fixed position, so each property's index must match the column order of
 * its table view. Callers get a wrapper through the static Obj factory, which checks the row's
 * rowset name first. Row hands back the raw row, and the static name properties give table and
 * field names as strings for code that works by name.
 */
namespace dl_lookups.DataObjects.ds_lookups {
	using System;
	using C1.Data;
	
	
		/// <summary>
		/// Typed view of one Facts row; it keeps no state besides the wrapped row, so every edit
		/// made through it goes straight into that row.
		/// </summary>
		public class FactsRow {
		/// <summary>
		/// The wrapped row; every getter, setter and null check in this class reads or writes it.
		/// </summary>
		private C1DataRow _c1DataRow;
		
		/// <summary>
		/// Internal, so code outside the assembly goes through Obj and its rowset check; no check
		/// is made here.
		/// </summary>
		internal FactsRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null instead of throwing when the row is null or belongs to another rowset; a
		/// TestGrp_Types row, for example, fails the check against "ds_lookups", "Facts" and yields
		/// null.
		/// </summary>
		public static FactsRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lookups", "Facts") == false)) ? null : new FactsRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "Facts";
			}
		}
		
		/// <summary>
		/// Column 0; the getter casts straight to int with no null path of its own, so callers test
		/// IsFactKeyNull first when the column may be empty.
		/// </summary>
		public int FactKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsFactKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetFactKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		/// <summary>
		/// Names the column the properties above reach by index 0; if the table's columns are
		/// reordered, the index and this name must change together.
		/// </summary>
		public static String FieldNameFactKey {
			get {
				return "FactKey";
			}
		}
		
		public String FactDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsFactDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetFactDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameFactDesc {
			get {
				return "FactDesc";
			}
		}
		
		/// <summary>
		/// Column 2; the unboxing cast needs the stored value to be a boxed bool, and any other
		/// stored type throws InvalidCastException.
		/// </summary>
		public bool FactActiveFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsFactActiveFlagNull() {
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		
		public void SetFactActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static String FieldNameFactActiveFlag {
			get {
				return "FactActiveFlag";
			}
		}
		
		/// <summary>
		/// Column 3, exposed only as a raw int; this class has no method that fetches another row
		/// by it.
		/// </summary>
		public int FactTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsFactTypeKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(3));
		}
		
		public void SetFactTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static String FieldNameFactTypeKey {
			get {
				return "FactTypeKey";
			}
		}
		
		public int DisplaySeq {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsDisplaySeqNull() {
			return (this._c1DataRow.IsFieldValueNull(4));
		}
		
		public void SetDisplaySeqNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		public static String FieldNameDisplaySeq {
			get {
				return "DisplaySeq";
			}
		}
		
		public int FactUOMKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsFactUOMKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(5));
		}
		
		public void SetFactUOMKeyNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		
		public static String FieldNameFactUOMKey {
			get {
				return "FactUOMKey";
			}
		}
		
		/// <summary>
		/// Column 6, read as float: the unboxing cast needs a boxed float exactly, so a stored 2.5f
		/// passes while a boxed 2.5d would throw InvalidCastException.
		/// </summary>
		public float DailyMaxValue {
			get {
				return ((float)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set {
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsDailyMaxValueNull() {
			return (this._c1DataRow.IsFieldValueNull(6));
		}
		
		public void SetDailyMaxValueNull() {
			this._c1DataRow.SetFieldValueNull(6);
		}
		
		public static String FieldNameDailyMaxValue {
			get {
				return "DailyMaxValue";
			}
		}
		
		public bool SupplementFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(7)));
			}
			set {
				this._c1DataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsSupplementFlagNull() {
			return (this._c1DataRow.IsFieldValueNull(7));
		}
		
		public void SetSupplementFlagNull() {
			this._c1DataRow.SetFieldValueNull(7);
		}
		
		public static String FieldNameSupplementFlag {
			get {
				return "SupplementFlag";
			}
		}
		
		/// <summary>
		/// Column 8, the last of the nine columns, 0 to 8, that this class maps.
		/// </summary>
		public bool IngredientFlag {
			get {
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(8)));
			}
			set {
				this._c1DataRow.SetFieldValue(8, value);
			}
		}
		
		public bool IsIngredientFlagNull() {
			return (this._c1DataRow.IsFieldValueNull(8));
		}
		
		public void SetIngredientFlagNull() {
			this._c1DataRow.SetFieldValueNull(8);
		}
		
		public static String FieldNameIngredientFlag {
			get {
				return "IngredientFlag";
			}
		}
	}
	
		/// <summary>
		/// Typed view of a TestGrp_Types row with two columns, an int key at index 0 and a string
		/// description at index 1.
		/// </summary>
		public class TestGrp_TypesRow {
		private C1DataRow _c1DataRow;
		
		internal TestGrp_TypesRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Same check as FactsRow.Obj, against the rowset name "TestGrp_Types"; a null or foreign
		/// row gives null.
		/// </summary>
		public static TestGrp_TypesRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lookups", "TestGrp_Types") == false)) ? null : new TestGrp_TypesRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "TestGrp_Types";
			}
		}
		
		public int TestGroupTypeKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsTestGroupTypeKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetTestGroupTypeKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameTestGroupTypeKey {
			get {
				return "TestGroupTypeKey";
			}
		}
		
		public String TestGroupTypeDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsTestGroupTypeDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetTestGroupTypeDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameTestGroupTypeDesc {
			get {
				return "TestGroupTypeDesc";
			}
		}
	}
	
		/// <summary>
		/// QuestionGroup_LURow in ds_lu_questions has the same two columns, but each Obj accepts
		/// only rows of its own rowset, so the two wrappers cannot be swapped.
		/// </summary>
		public class lu_QuestionGroupsRow {
		private C1DataRow _c1DataRow;
		
		internal lu_QuestionGroupsRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		public static lu_QuestionGroupsRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lookups", "lu_QuestionGroups") == false)) ? null : new lu_QuestionGroupsRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "lu_QuestionGroups";
			}
		}
		
		public int QuestionGroupKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsQuestionGroupKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetQuestionGroupKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameQuestionGroupKey {
			get {
				return "QuestionGroupKey";
			}
		}
		
		public String QuestionGroupDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsQuestionGroupDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetQuestionGroupDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameQuestionGroupDesc {
			get {
				return "QuestionGroupDesc";
			}
		}
	}
	
		/// <summary>
		/// Typed view of an Elements row: key at 0, description at 1 and an active flag at 2.
		/// </summary>
		public class ElementsRow {
		private C1DataRow _c1DataRow;
		
		internal ElementsRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		public static ElementsRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)
						|| (c1DataRow.CheckFullRowsetName("ds_lookups", "Elements") == false)) ? null : new ElementsRow(c1DataRow));
		}
		
		public C1DataRow Row {
			get {
				return this._c1DataRow;
			}
		}
		
		public static String TableViewName {
			get {
				return "Elements";
			}
		}
		
		public int ElementKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsElementKeyNull() {
			return (this._c1DataRow.IsFieldValueNull(0));
		}
		
		public void SetElementKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static String FieldNameElementKey {
			get {
				return "ElementKey";
			}
		}
		
		public String ElementDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsElementDescNull() {
			return (this._c1DataRow.IsFieldValueNull(1));
		}
		
		public void SetElementDescNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static String FieldNameElementDesc {
			get {
				return "ElementDesc";
			}
		}
		
		/// <summary>
		/// Column 2; the flag can also be null, and IsActiveFlagNull tells an empty column apart
		/// from false.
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
			return (this._c1DataRow.IsFieldValueNull(2));
		}
		
		public void SetActiveFlagNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static String FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
	}
}
