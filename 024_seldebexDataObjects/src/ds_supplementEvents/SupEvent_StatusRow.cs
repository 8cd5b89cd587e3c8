/*
 * Typed wrapper over one row of the SupEvent_Status table in ds_supplementEvents. It exposes
 * column 0 as an int key and column 1 as a string description, each with a null test, a null
 * setter and a static column name, and has no relation navigation.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents {
	public class SupEvent_StatusRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SupEvent_StatusRow(C1.Data.C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or for one that fails the dataset/table check; the internal
		/// constructor skips that check.
		/// </summary>
		public static SupEvent_StatusRow Obj(C1.Data.C1DataRow c1DataRow) {
			if ((c1DataRow == null)) {
				return null;
			}
			if ((c1DataRow.CheckFullRowsetName("ds_supplementEvents", "SupEvent_Status") == false)) {
				return null;
			}
			return new SupEvent_StatusRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "SupEvent_Status";
			}
		}
		
		public int EvenStatusKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(0)));
			}
			set {
				this.Row.SetFieldValue(0, value);
			}
		}
		
		public bool IsEvenStatusKeyNull() {
			return this.Row.IsFieldValueNull(0);
		}
		
		public void SetEvenStatusKeyNull() {
			this.Row.SetFieldValueNull(0);
		}
		
		public static string FieldNameEvenStatusKey {
			get {
				return "EvenStatusKey";
			}
		}
		
		public string EventStatusDesc {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(1)));
			}
			set {
				this.Row.SetFieldValue(1, value);
			}
		}
		
		public bool IsEventStatusDescNull() {
			return this.Row.IsFieldValueNull(1);
		}
		
		public void SetEventStatusDescNull() {
			this.Row.SetFieldValueNull(1);
		}
		
		public static string FieldNameEventStatusDesc {
			get {
				return "EventStatusDesc";
			}
		}
	}
}
