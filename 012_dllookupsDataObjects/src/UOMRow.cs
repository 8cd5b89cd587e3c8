/*
 * Gives typed access to a UOM row with seventeen columns at ordinals 0 to 16. The columns are a
 * key, a description, an active flag, a type key, a sequence number, a float Factor, and a run of
 * boolean flags. The class also navigates three relations: down to UOMmetrics and UOM_Base child
 * rows, and up to a UOMtype_Info parent. Each navigation passes a relation-name string to the
 * wrapped C1DataRow and wraps the results with the target class's internal constructor. The two
 * child relation names are exposed as static properties; the parent one is not.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class UOMRow {
		
		/// <summary>
		/// This is the sole state. All seventeen column accessors and the three navigation methods
		/// go through it.
		/// </summary>
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal UOMRow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static UOMRow Obj(global::C1.Data.C1DataRow row) {
			// A row from any other rowset, a UOMmetrics row for example, gives null, as does a
			// null row.
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "UOM") == false))) {
				return null;
			}
			else {
				return new UOMRow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "UOM";
			}
		}
		
		public int UOMKey {
			get {
				// Every getter in this class unboxes by exact type, so each column must hold a
				// boxed value of its property's type.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsUOMKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetUOMKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameUOMKey {
			get {
				return "UOMKey";
			}
		}
		
		public string UOMDesc {
			get {
				// The string cast throws InvalidCastException if column 1 holds a non-string
				// object.
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsUOMDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetUOMDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameUOMDesc {
			get {
				return "UOMDesc";
			}
		}
		
		public bool UOMActiveFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsUOMActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetUOMActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameUOMActiveFlag {
			get {
				return "UOMActiveFlag";
			}
		}
		
		public int UOMTypeKey {
			get {
				// UOMTypeKey is at ordinal 3. GetUOMtype_InfoRow reaches the parent through the
				// relation and does not read this value.
				return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsUOMTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetUOMTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameUOMTypeKey {
			get {
				return "UOMTypeKey";
			}
		}
		
		public int SeqNo {
			get {
				// SeqNo is read from ordinal 4 as an int. Call IsSeqNoNull first when the column
				// may be empty.
				return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsSeqNoNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetSeqNoNull() {
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameSeqNo {
			get {
				return "SeqNo";
			}
		}
		
		public bool BaseFlag {
			get {
				// BaseFlag sits at ordinal 5, before Factor. Moving either column in the rowset
				// would break both properties.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsBaseFlagNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetBaseFlagNull() {
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameBaseFlag {
			get {
				return "BaseFlag";
			}
		}
		
		public float Factor {
			get {
				// The float cast unboxes only a boxed Single. A double or decimal stored in column
				// 6 throws InvalidCastException here, so the rowset must type this column as
				// float.
				return ((float)(_c1DataRow.GetFieldValueNotNull(6)));
			}
			set {
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		
		/// <summary>
		/// Check this before reading Factor whenever the column can be empty.
		/// </summary>
		public bool IsFactorNull() {
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetFactorNull() {
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameFactor {
			get {
				return "Factor";
			}
		}
		
		public bool ServingFlag {
			get {
				// Ordinals 7 to 16 are all boolean flags read the same way. Inserting a column
				// anywhere before them shifts every index from that point on.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(7)));
			}
			set {
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsServingFlagNull() {
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetServingFlagNull() {
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameServingFlag {
			get {
				return "ServingFlag";
			}
		}
		
		public bool WorkoutWeightFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(8)));
			}
			set {
				_c1DataRow.SetFieldValue(8, value);
			}
		}
		
		public bool IsWorkoutWeightFlagNull() {
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetWorkoutWeightFlagNull() {
			_c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameWorkoutWeightFlag {
			get {
				return "WorkoutWeightFlag";
			}
		}
		
		public bool MilligramFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(9)));
			}
			set {
				_c1DataRow.SetFieldValue(9, value);
			}
		}
		
		public bool IsMilligramFlagNull() {
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetMilligramFlagNull() {
			_c1DataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameMilligramFlag {
			get {
				return "MilligramFlag";
			}
		}
		
		public bool DoseFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(10)));
			}
			set {
				_c1DataRow.SetFieldValue(10, value);
			}
		}
		
		public bool IsDoseFlagNull() {
			return _c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetDoseFlagNull() {
			_c1DataRow.SetFieldValueNull(10);
		}
		
		public static string FieldNameDoseFlag {
			get {
				return "DoseFlag";
			}
		}
		
		public bool FactFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(11)));
			}
			set {
				_c1DataRow.SetFieldValue(11, value);
			}
		}
		
		public bool IsFactFlagNull() {
			return _c1DataRow.IsFieldValueNull(11);
		}
		
		public void SetFactFlagNull() {
			_c1DataRow.SetFieldValueNull(11);
		}
		
		public static string FieldNameFactFlag {
			get {
				return "FactFlag";
			}
		}
		
		public bool OzFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(12)));
			}
			set {
				_c1DataRow.SetFieldValue(12, value);
			}
		}
		
		public bool IsOzFlagNull() {
			return _c1DataRow.IsFieldValueNull(12);
		}
		
		public void SetOzFlagNull() {
			_c1DataRow.SetFieldValueNull(12);
		}
		
		public static string FieldNameOzFlag {
			get {
				return "OzFlag";
			}
		}
		
		public bool PortionFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(13)));
			}
			set {
				_c1DataRow.SetFieldValue(13, value);
			}
		}
		
		public bool IsPortionFlagNull() {
			return _c1DataRow.IsFieldValueNull(13);
		}
		
		public void SetPortionFlagNull() {
			_c1DataRow.SetFieldValueNull(13);
		}
		
		public static string FieldNamePortionFlag {
			get {
				return "PortionFlag";
			}
		}
		
		public bool CentimeterFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(14)));
			}
			set {
				_c1DataRow.SetFieldValue(14, value);
			}
		}
		
		public bool IsCentimeterFlagNull() {
			return _c1DataRow.IsFieldValueNull(14);
		}
		
		public void SetCentimeterFlagNull() {
			_c1DataRow.SetFieldValueNull(14);
		}
		
		public static string FieldNameCentimeterFlag {
			get {
				return "CentimeterFlag";
			}
		}
		
		public bool InchFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(15)));
			}
			set {
				_c1DataRow.SetFieldValue(15, value);
			}
		}
		
		public bool IsInchFlagNull() {
			return _c1DataRow.IsFieldValueNull(15);
		}
		
		public void SetInchFlagNull() {
			_c1DataRow.SetFieldValueNull(15);
		}
		
		public static string FieldNameInchFlag {
			get {
				return "InchFlag";
			}
		}
		
		public bool IUFlag {
			get {
				// IUFlag is the last column, at ordinal 16, so a column appended after it would
				// need a new property at ordinal 17 and no other change.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(16)));
			}
			set {
				_c1DataRow.SetFieldValue(16, value);
			}
		}
		
		public bool IsIUFlagNull() {
			return _c1DataRow.IsFieldValueNull(16);
		}
		
		public void SetIUFlagNull() {
			_c1DataRow.SetFieldValueNull(16);
		}
		
		public static string FieldNameIUFlag {
			get {
				return "IUFlag";
			}
		}
		
		public UOMmetricsRow[] GetUOMmetricsRows() {
			// Children under "UOM - UOMmetrics" are wrapped in the order GetChildRows returns
			// them, and an empty result gives a zero-length array.
			global::C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("UOM - UOMmetrics");
			int rowsCount = rows.Length;
			// The count comes from Length and is never negative, so the checked uint conversion
			// cannot overflow.
			UOMmetricsRow[] typedRows = new UOMmetricsRow[checked(((uint)(rowsCount)))];
			for (int rowIndex = 0; (rowIndex < rowsCount); rowIndex = (rowIndex + 1)) {
				typedRows[rowIndex] = new UOMmetricsRow(rows[rowIndex]);
			}
			return typedRows;
		}
		
		/// <summary>
		/// This must match the string passed to GetChildRows in GetUOMmetricsRows.
		/// </summary>
		public static string RelationNameUOM___UOMmetrics {
			get {
				return "UOM - UOMmetrics";
			}
		}
		
		public UOM_BaseRow[] GetUOM_BaseRows() {
			// This follows the same pattern for UOM_Base; for instance, two base rows give a
			// two-element UOM_BaseRow array.
			global::C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("UOM - UOM_Base");
			int rowsCount = rows.Length;
			UOM_BaseRow[] typedRows = new UOM_BaseRow[checked(((uint)(rowsCount)))];
			for (int rowIndex = 0; (rowIndex < rowsCount); rowIndex = (rowIndex + 1)) {
				typedRows[rowIndex] = new UOM_BaseRow(rows[rowIndex]);
			}
			return typedRows;
		}
		
		/// <summary>
		/// This must match the string passed to GetChildRows in GetUOM_BaseRows.
		/// </summary>
		public static string RelationNameUOM___UOM_Base {
			get {
				return "UOM - UOM_Base";
			}
		}
		
		public UOMtype_InfoRow GetUOMtype_InfoRow() {
			// No static property backs this parent relation string, so it is changed only here. A
			// missing parent returns null.
			global::C1.Data.C1DataRow row = _c1DataRow.GetParentRow("UOMtype_Info - UOM");
			if ((row == null)) {
				return null;
			}
			else {
				// The parent is wrapped through the internal constructor without any rowset-name
				// check.
				return new UOMtype_InfoRow(row);
			}
		}
	}
}
