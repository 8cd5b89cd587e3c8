/*
 * Gives typed access to one AthleteConditionPlans row through five positional columns: two keys, a
 * condition plan key, an active flag and notes. Obj turns a raw C1DataRow into this wrapper after
 * checking the rowset name. Setters write straight into the wrapped row, and the wrapper keeps no
 * values of its own. GetAthletesRow follows a named relation up to the parent athlete row.
 */
using C1.Data;

namespace dl_athletes.DataObjects {
	public class AthleteConditionPlansRow {
		private C1DataRow _c1DataRow;


		internal AthleteConditionPlansRow(C1DataRow tmp) {_c1DataRow = tmp;}

		/// <summary>
		/// Returns null both for a null row and for a row whose rowset name is not
		/// AthleteConditionPlans, so a null result does not say which case occurred.
		/// </summary>
		public static AthleteConditionPlansRow Obj(C1DataRow tmp) {if (tmp == null || !tmp.CheckFullRowsetName("","AthleteConditionPlans")) {return null;} return new AthleteConditionPlansRow(tmp);}
		public C1DataRow Row {get {return _c1DataRow;}}
		public static string TableName {get {return "AthleteConditionPlans";}}
		public int AthleteConditionPlanKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAthleteConditionPlanKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
		public void SetAthleteConditionPlanKeyNull() {_c1DataRow.SetFieldValueNull(0);}
		public static string FieldNameAthleteConditionPlanKey {get {return "AthleteConditionPlanKey";}}
		public int AthleteKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsAthleteKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
		public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(1);}
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		public int ConditionPlanKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsConditionPlanKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
		public void SetConditionPlanKeyNull() {_c1DataRow.SetFieldValueNull(2);}
		public static string FieldNameConditionPlanKey {get {return "ConditionPlanKey";}}
		public bool ActiveFlag {
			// Unboxes ordinal 3 to bool, so the stored value must be a boxed bool.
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
		/// Looks up the parent by this exact relation string. When no parent row comes back, the
		/// method returns null rather than wrapping nothing.
		/// </summary>
		public AthletesRow GetAthletesRow() {C1DataRow tmp = _c1DataRow.GetParentRow("Athletes - AthleteConditionPlans"); return tmp == null ? null : new AthletesRow(tmp);}
	}
}
