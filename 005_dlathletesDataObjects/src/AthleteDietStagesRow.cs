/*
 * Wraps one AthleteDietStages row in typed accessors for its seven columns and links it both up
 * and down the relation graph. It reaches two parents, Ath_AthleteInfo and Athletes, through
 * separate relation strings. It also returns two child sets, Ath_dietstage_info rows and
 * AthleteDietReadingTypes rows, each as a freshly built array of wrappers. The static RelationName
 * properties return the same child relation strings, so other code can use those names without
 * retyping them. As in the other row wrappers, Obj checks the rowset name before wrapping.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects {
	public class AthleteDietStagesRow {
		private C1DataRow _c1DataRow;


		internal AthleteDietStagesRow(C1DataRow tmp) {_c1DataRow = tmp;}

		public static AthleteDietStagesRow Obj(C1DataRow tmp) {if (tmp == null || !tmp.CheckFullRowsetName("","AthleteDietStages")) {return null;} return new AthleteDietStagesRow(tmp);}
		public C1DataRow Row {get {return _c1DataRow;}}
		public static string TableName {get {return "AthleteDietStages";}}
		public int AthleteDietStageKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAthleteDietStageKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
		public void SetAthleteDietStageKeyNull() {_c1DataRow.SetFieldValueNull(0);}
		public static string FieldNameAthleteDietStageKey {get {return "AthleteDietStageKey";}}
		public int AthleteKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsAthleteKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
		public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(1);}
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		public int DietStageKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsDietStageKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
		public void SetDietStageKeyNull() {_c1DataRow.SetFieldValueNull(2);}
		public static string FieldNameDietStageKey {get {return "DietStageKey";}}
		public DateTime StartDate {
			get {return (DateTime)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsStartDateNull() {return _c1DataRow.IsFieldValueNull(3);}
		public void SetStartDateNull() {_c1DataRow.SetFieldValueNull(3);}
		public static string FieldNameStartDate {get {return "StartDate";}}
		public DateTime EndDate {
			get {return (DateTime)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsEndDateNull() {return _c1DataRow.IsFieldValueNull(4);}
		public void SetEndDateNull() {_c1DataRow.SetFieldValueNull(4);}
		public static string FieldNameEndDate {get {return "EndDate";}}
		public bool ActiveFlag {
			get {return (bool)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(5);}
		public void SetActiveFlagNull() {_c1DataRow.SetFieldValueNull(5);}
		public static string FieldNameActiveFlag {get {return "ActiveFlag";}}
		public string Notes {
			get {return (string)_c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}
		public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(6);}
		public void SetNotesNull() {_c1DataRow.SetFieldValueNull(6);}
		public static string FieldNameNotes {get {return "Notes";}}

		public Ath_AthleteInfoRow GetAth_AthleteInfoRow() {C1DataRow tmp = _c1DataRow.GetParentRow("Ath_AthleteInfo - AthleteDietStages"); return tmp == null ? null : new Ath_AthleteInfoRow(tmp);}
		public Ath_dietstage_infoRow[] GetAth_dietstage_infoRows() {
			// Each call builds a new array and new wrappers from whatever GetChildRows returns at
			// that moment. When there are no children, the length is 0 and an empty array comes
			// back.
			C1DataRow[] _tmp = _c1DataRow.GetChildRows("AthleteDietStages - Ath_dietstage_info");
			Ath_dietstage_infoRow[] tmp = new Ath_dietstage_infoRow[_tmp.Length];
			// Children are wrapped through the internal constructor without the Obj rowset check.
			// This relies on the relation yielding only rows of the child rowset.
			for (int i = 0; i < _tmp.Length; i++) {tmp[i] = new Ath_dietstage_infoRow(_tmp[i]);}
			return tmp;
		}
		/// <summary>
		/// Returns the same literal that GetAth_dietstage_infoRows passes to GetChildRows. If one
		/// is edited without the other, code using this name would look up a different relation.
		/// </summary>
		public static string RelationNameAthleteDietStages___Ath_dietstage_info {get {return "AthleteDietStages - Ath_dietstage_info";}}
		/// <summary>
		/// Works the same way as the other child getter, but through the AthleteDietReadingTypes
		/// relation, and wraps each row as an AthleteDietReadingTypesRow.
		/// </summary>
		public AthleteDietReadingTypesRow[] GetAthleteDietReadingTypesRows() {
			C1DataRow[] _tmp = _c1DataRow.GetChildRows("AthleteDietStages - AthleteDietReadingTypes");
			AthleteDietReadingTypesRow[] tmp = new AthleteDietReadingTypesRow[_tmp.Length];
			for (int i = 0; i < _tmp.Length; i++) {tmp[i] = new AthleteDietReadingTypesRow(_tmp[i]);}
			return tmp;
		}
		public static string RelationNameAthleteDietStages___AthleteDietReadingTypes {get {return "AthleteDietStages - AthleteDietReadingTypes";}}
		/// <summary>
		/// A stage has two parent lookups, this one and GetAth_AthleteInfoRow. Each is resolved
		/// separately, and either can return null on its own.
		/// </summary>
		public AthletesRow GetAthletesRow() {C1DataRow tmp = _c1DataRow.GetParentRow("Athletes - AthleteDietStages"); return tmp == null ? null : new AthletesRow(tmp);}
	}
}
