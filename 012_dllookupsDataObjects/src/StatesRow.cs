/*
 * Gives typed access to a States row with six positional columns and one upward link through the
 * relation "Countries - States". Each property forwards to the wrapped C1DataRow at a fixed
 * ordinal. The rowset's column order must therefore be key, description, active flag, Seq, code,
 * country key, matching indexes 0 to 5. The relation string appears only inside GetCountriesRow;
 * no static property exposes it.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class StatesRow {
		
		/// <summary>
		/// The constructor sets this once and nothing replaces it, so a wrapper stays tied to the
		/// row it was made for.
		/// </summary>
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal StatesRow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static StatesRow Obj(global::C1.Data.C1DataRow row) {
			// Null and rows from other rowsets both return null.
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "States") == false))) {
				return null;
			}
			else {
				return new StatesRow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "States";
			}
		}
		
		public int StateKey {
			get {
				// The int cast unboxes only a boxed Int32, so a null column should be detected
				// with IsStateKeyNull first.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsStateKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetStateKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameStateKey {
			get {
				return "StateKey";
			}
		}
		
		public string StateDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsStateDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetStateDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameStateDesc {
			get {
				return "StateDesc";
			}
		}
		
		public bool ActiveFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameActiveFlag {
			get {
				return "ActiveFlag";
			}
		}
		
		/// <summary>
		/// Seq sits at ordinal 3, between ActiveFlag and StateCode. Inserting a column before it
		/// would shift this index and every later one in the class.
		/// </summary>
		public int Seq {
			get {
				return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsSeqNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetSeqNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameSeq {
			get {
				return "Seq";
			}
		}
		
		public string StateCode {
			get {
				// StateCode is ordinal 4 and is cast to string, unlike the int key at ordinal 0.
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsStateCodeNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetStateCodeNull() {
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameStateCode {
			get {
				return "StateCode";
			}
		}
		
		public int CountryKey {
			get {
				// CountryKey is at ordinal 5. GetCountriesRow finds the parent through the
				// relation rather than by this value.
				return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsCountryKeyNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetCountryKeyNull() {
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameCountryKey {
			get {
				return "CountryKey";
			}
		}
		
		public CountriesRow GetCountriesRow() {
			global::C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Countries - States");
			// A state with no parent under the relation gives null.
			if ((row == null)) {
				return null;
			}
			else {
				// The row is wrapped without the rowset check that Obj performs.
				return new CountriesRow(row);
			}
		}
	}
}
