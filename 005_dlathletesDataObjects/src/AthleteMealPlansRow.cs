/*
 * Maps one AthleteMealPlans row, which links an athlete to a meal plan, onto typed properties for
 * five positional columns. Obj is the checked entry point that rejects rows from other rowsets.
 * Setters write straight into the wrapped row. GetAthletesRow returns the owning athlete or null.
 */
using C1.Data;

namespace dl_athletes.DataObjects {
	public class AthleteMealPlansRow {
		private C1DataRow _c1DataRow;


		internal AthleteMealPlansRow(C1DataRow tmp) {_c1DataRow = tmp;}

		/// <summary>
		/// Compares against the same name that TableName returns. If the rowset is renamed, both
		/// literals must be changed together.
		/// </summary>
		public static AthleteMealPlansRow Obj(C1DataRow tmp) {if (tmp == null || !tmp.CheckFullRowsetName("","AthleteMealPlans")) {return null;} return new AthleteMealPlansRow(tmp);}
		public C1DataRow Row {get {return _c1DataRow;}}
		public static string TableName {get {return "AthleteMealPlans";}}
		public int AthleteMealPlanKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAthleteMealPlanKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
		public void SetAthleteMealPlanKeyNull() {_c1DataRow.SetFieldValueNull(0);}
		public static string FieldNameAthleteMealPlanKey {get {return "AthleteMealPlanKey";}}
		public int AthleteKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsAthleteKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
		public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(1);}
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		public int MealPlanKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsMealPlanKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
		public void SetMealPlanKeyNull() {_c1DataRow.SetFieldValueNull(2);}
		public static string FieldNameMealPlanKey {get {return "MealPlanKey";}}
		public bool ActiveFlag {
			get {return (bool)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(3);}
		public void SetActiveFlagNull() {_c1DataRow.SetFieldValueNull(3);}
		public static string FieldNameActiveFlag {get {return "ActiveFlag";}}
		public string Notes {
			// Notes uses a reference cast, so a null object from the row casts to null rather than
			// throwing. IsNotesNull tests the field directly.
			get {return (string)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(4);}
		public void SetNotesNull() {_c1DataRow.SetFieldValueNull(4);}
		public static string FieldNameNotes {get {return "Notes";}}

		public AthletesRow GetAthletesRow() {C1DataRow tmp = _c1DataRow.GetParentRow("Athletes - AthleteMealPlans"); return tmp == null ? null : new AthletesRow(tmp);}
	}
}
