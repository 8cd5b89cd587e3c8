/*
 * Presents one AthleteDietReadingTypes row as typed properties over seven positional columns.
 * These are its own key, a reading-type unit key, the owning diet stage key, a date, a float
 * reading, a timing key and an active flag. Rows enter through Obj, which checks the rowset name,
 * or through the internal constructor used by AthleteDietStagesRow when it lists its children.
 * Reads cast the raw field value to the property type, and writes go directly to the wrapped row.
 * GetAthleteDietStagesRow walks back up to the stage that owns the reading.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects {
	public class AthleteDietReadingTypesRow {
		private C1DataRow _c1DataRow;


		internal AthleteDietReadingTypesRow(C1DataRow tmp) {_c1DataRow = tmp;}

		public static AthleteDietReadingTypesRow Obj(C1DataRow tmp) {if (tmp == null || !tmp.CheckFullRowsetName("","AthleteDietReadingTypes")) {return null;} return new AthleteDietReadingTypesRow(tmp);}
		public C1DataRow Row {get {return _c1DataRow;}}
		public static string TableName {get {return "AthleteDietReadingTypes";}}
		public int AthleteDietReadingTypeKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAthleteDietReadingTypeKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
		public void SetAthleteDietReadingTypeKeyNull() {_c1DataRow.SetFieldValueNull(0);}
		public static string FieldNameAthleteDietReadingTypeKey {get {return "AthleteDietReadingTypeKey";}}
		/// <summary>
		/// Columns are addressed purely by position, with ReadingTypeUOMKey at ordinal 1. If a
		/// column were inserted in the rowset without renumbering these indexes, every later
		/// property would read the wrong field.
		/// </summary>
		public int ReadingTypeUOMKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsReadingTypeUOMKeyNull() {return _c1DataRow.IsFieldValueNull(1);}
		public void SetReadingTypeUOMKeyNull() {_c1DataRow.SetFieldValueNull(1);}
		public static string FieldNameReadingTypeUOMKey {get {return "ReadingTypeUOMKey";}}
		public int AthleteDietStageKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsAthleteDietStageKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
		public void SetAthleteDietStageKeyNull() {_c1DataRow.SetFieldValueNull(2);}
		public static string FieldNameAthleteDietStageKey {get {return "AthleteDietStageKey";}}
		public DateTime DietStageDate {
			get {return (DateTime)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsDietStageDateNull() {return _c1DataRow.IsFieldValueNull(3);}
		public void SetDietStageDateNull() {_c1DataRow.SetFieldValueNull(3);}
		public static string FieldNameDietStageDate {get {return "DietStageDate";}}
		public float DietStageReading {
			// Unboxing needs the exact stored type. If the row holds the reading as a double
			// rather than a float, this cast throws InvalidCastException instead of converting.
			get {return (float)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsDietStageReadingNull() {return _c1DataRow.IsFieldValueNull(4);}
		public void SetDietStageReadingNull() {_c1DataRow.SetFieldValueNull(4);}
		public static string FieldNameDietStageReading {get {return "DietStageReading";}}
		public int DietReadingTimingKey {
			get {return (int)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsDietReadingTimingKeyNull() {return _c1DataRow.IsFieldValueNull(5);}
		public void SetDietReadingTimingKeyNull() {_c1DataRow.SetFieldValueNull(5);}
		public static string FieldNameDietReadingTimingKey {get {return "DietReadingTimingKey";}}
		public bool ActiveFlag {
			get {return (bool)_c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}
		public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(6);}
		public void SetActiveFlagNull() {_c1DataRow.SetFieldValueNull(6);}
		public static string FieldNameActiveFlag {get {return "ActiveFlag";}}

		/// <summary>
		/// The relation string must match the registered relation name exactly. A null result means
		/// no parent row was found.
		/// </summary>
		public AthleteDietStagesRow GetAthleteDietStagesRow() {C1DataRow tmp = _c1DataRow.GetParentRow("AthleteDietStages - AthleteDietReadingTypes"); return tmp == null ? null : new AthleteDietStagesRow(tmp);}
	}
}
