/*
 * Wraps one C1DataRow of the AthleteAllergies rowset in typed properties, so callers read and
 * write its five columns by name instead of by ordinal. Obj is the checked way in: it returns a
 * wrapper only for a row whose rowset name matches TableName. The internal constructor skips that
 * check and trusts its caller. Each column has a casting getter, a setter that writes straight to
 * the wrapped row, an Is...Null test, a Set...Null call and a static field-name string.
 * GetAthletesRow climbs the relation to the owning athlete.
 */
using C1.Data;

namespace dl_athletes.DataObjects {
	public class AthleteAllergiesRow {
		private C1DataRow _c1DataRow;


		/// <summary>
		/// Does not repeat the rowset check that Obj makes, so code in this assembly must pass only
		/// an AthleteAllergies row.
		/// </summary>
		internal AthleteAllergiesRow(C1DataRow tmp) {_c1DataRow = tmp;}

		public static AthleteAllergiesRow Obj(C1DataRow tmp) {if (tmp == null || !tmp.CheckFullRowsetName("","AthleteAllergies")) {return null;} return new AthleteAllergiesRow(tmp);}
		public C1DataRow Row {get {return _c1DataRow;}}
		public static string TableName {get {return "AthleteAllergies";}}
		public int AthleteAllergyKey {
			// Ordinal 0 must match the rowset's column order. The value is unboxed straight to
			// int, so a boxed value of any other type throws InvalidCastException.
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAthleteAllergyKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
		public void SetAthleteAllergyKeyNull() {_c1DataRow.SetFieldValueNull(0);}
		public static string FieldNameAthleteAllergyKey {get {return "AthleteAllergyKey";}}
		public int AthleteKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsAthleteKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
		public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(1);}
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		public int ElementKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsElementKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
		public void SetElementKeyNull() {_c1DataRow.SetFieldValueNull(2);}
		public static string FieldNameElementKey {get {return "ElementKey";}}
		public int SeverityKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsSeverityKeyNull() {return _c1DataRow.IsFieldValueNull(3);}
		public void SetSeverityKeyNull() {_c1DataRow.SetFieldValueNull(3);}
		public static string FieldNameSeverityKey {get {return "SeverityKey";}}
		public string Notes {
			get {return (string)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(4);}
		public void SetNotesNull() {_c1DataRow.SetFieldValueNull(4);}
		public static string FieldNameNotes {get {return "Notes";}}

		public AthletesRow GetAthletesRow() {C1DataRow tmp = _c1DataRow.GetParentRow("Athletes - AthleteAllergies"); return tmp == null ? null : new AthletesRow(tmp);}
	}
}
