/*
 * Wraps one AthleteReadingPlans row, which ties a reading plan to an athlete, in typed accessors
 * for five positional columns. Obj checks the rowset name before building the wrapper. Reads cast
 * the stored object, and writes go straight into the wrapped row. Unlike the other plan wrappers,
 * this row has two parent lookups, Ath_AthleteInfo and Athletes, each through its own relation
 * string.
 */
using C1.Data;

namespace dl_athletes.DataObjects {
	public class AthleteReadingPlansRow {
		private C1DataRow _c1DataRow;


		internal AthleteReadingPlansRow(C1DataRow tmp) {_c1DataRow = tmp;}

		public static AthleteReadingPlansRow Obj(C1DataRow tmp) {if (tmp == null || !tmp.CheckFullRowsetName("","AthleteReadingPlans")) {return null;} return new AthleteReadingPlansRow(tmp);}
		public C1DataRow Row {get {return _c1DataRow;}}
		public static string TableName {get {return "AthleteReadingPlans";}}
		public int AthleteReadingPlanKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAthleteReadingPlanKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
		public void SetAthleteReadingPlanKeyNull() {_c1DataRow.SetFieldValueNull(0);}
		public static string FieldNameAthleteReadingPlanKey {get {return "AthleteReadingPlanKey";}}
		/// <summary>
		/// Column order differs from the sibling plan wrappers. Here ReadingPlanKey is ordinal 1
		/// and AthleteKey ordinal 2, while in AthleteMealPlansRow AthleteKey is ordinal 1, so
		/// indexes cannot be copied between these classes.
		/// </summary>
		public int ReadingPlanKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsReadingPlanKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
		public void SetReadingPlanKeyNull() {_c1DataRow.SetFieldValueNull(1);}
		public static string FieldNameReadingPlanKey {get {return "ReadingPlanKey";}}
		public int AthleteKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsAthleteKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
		public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(2);}
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		public bool ActiveFlag {
			get {return (bool)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(3);}
		public void SetActiveFlagNull() {_c1DataRow.SetFieldValueNull(3);}
		public static string FieldNameActiveFlag {get {return "ActiveFlag";}}
		public string Notes {
			get {return (string)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(4);}
		public void SetNotesNull() {_c1DataRow.SetFieldValueNull(4);}
		public static string FieldNameNotes {get {return "Notes";}}

		/// <summary>
		/// This and GetAthletesRow are independent lookups through different relation strings, and
		/// either may return null.
		/// </summary>
		public Ath_AthleteInfoRow GetAth_AthleteInfoRow() {C1DataRow tmp = _c1DataRow.GetParentRow("Ath_AthleteInfo - AthleteReadingPlans"); return tmp == null ? null : new Ath_AthleteInfoRow(tmp);}
		public AthletesRow GetAthletesRow() {C1DataRow tmp = _c1DataRow.GetParentRow("Athletes - AthleteReadingPlans"); return tmp == null ? null : new AthletesRow(tmp);}
	}
}
