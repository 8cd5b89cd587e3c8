/*
 * Wraps one C1DataRow of the Manufacturers rowset in a typed view. Obj checks that a raw row
 * belongs to that rowset before wrapping it. Each property then reads or writes one column by its
 * fixed ordinal on that same row. The wrapper keeps no values of its own, so every write goes
 * straight to the wrapped row.
 */
namespace dl_lookups.DataObjects
{
	
	/// <summary>
	/// Represents the strongly named DataRow class.
	/// </summary>
	public class ManufacturersRow {
		
		/// <summary>
		/// This is the only state. Every accessor goes through it, so two wrappers made over one
		/// row both act on that row.
		/// </summary>
		private global::C1.Data.C1DataRow _c1DataRow;
		
		internal ManufacturersRow(global::C1.Data.C1DataRow row) {
			_c1DataRow = row;
		}
		
		public static ManufacturersRow Obj(global::C1.Data.C1DataRow row) {
			// A null row, or a row from another rowset, yields null rather than an exception, so
			// callers must null-check the result.
			if (((row == null) 
						|| (row.CheckFullRowsetName("", "Manufacturers") == false))) {
				return null;
			}
			else {
				return new ManufacturersRow(row);
			}
		}
		
		public global::C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "Manufacturers";
			}
		}
		
		public int ManufacturerKey {
			get {
				// Column 0 is read by position, so ManufacturerKey must stay first in the rowset's
				// column order. The value is unboxed with an int cast, so it must be a boxed
				// Int32.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsManufacturerKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetManufacturerKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameManufacturerKey {
			get {
				return "ManufacturerKey";
			}
		}
		
		public string ManufacturerDesc {
			get {
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsManufacturerDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetManufacturerDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameManufacturerDesc {
			get {
				return "ManufacturerDesc";
			}
		}
		
		public bool ManufacturerActiveFlag {
			get {
				return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsManufacturerActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetManufacturerActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameManufacturerActiveFlag {
			get {
				return "ManufacturerActiveFlag";
			}
		}
	}
}
