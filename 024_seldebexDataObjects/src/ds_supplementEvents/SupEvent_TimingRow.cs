/*
 * Typed wrapper over one SupEvent_Timing row in ds_supplementEvents, mapping four columns by
 * position: two int plan keys, a string timing value and an int event key. Each column has a typed
 * getter/setter, an IsXNull test, a SetXNull method and a static name string, and the one
 * navigation method climbs to the owning SupplementEventsRow.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents {
	public class SupEvent_TimingRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SupEvent_TimingRow(C1.Data.C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or for one outside ds_supplementEvents/SupEvent_Timing,
		/// rather than throwing.
		/// </summary>
		public static SupEvent_TimingRow Obj(C1.Data.C1DataRow c1DataRow) {
			if ((c1DataRow == null)) {
				return null;
			}
			if ((c1DataRow.CheckFullRowsetName("ds_supplementEvents", "SupEvent_Timing") == false)) {
				return null;
			}
			return new SupEvent_TimingRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "SupEvent_Timing";
			}
		}
		
		public int SupplementPlanTimingKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(0)));
			}
			set {
				this.Row.SetFieldValue(0, value);
			}
		}
		
		public bool IsSupplementPlanTimingKeyNull() {
			return this.Row.IsFieldValueNull(0);
		}
		
		public void SetSupplementPlanTimingKeyNull() {
			this.Row.SetFieldValueNull(0);
		}
		
		public static string FieldNameSupplementPlanTimingKey {
			get {
				return "SupplementPlanTimingKey";
			}
		}
		
		/// <summary>
		/// Column 1 in this table, while SupplementEventsRow reads its SupplementPlanDayKey at
		/// column 6; ordinals belong to each table and are not shared.
		/// </summary>
		public int SupplementPlanDayKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(1)));
			}
			set {
				this.Row.SetFieldValue(1, value);
			}
		}
		
		public bool IsSupplementPlanDayKeyNull() {
			return this.Row.IsFieldValueNull(1);
		}
		
		public void SetSupplementPlanDayKeyNull() {
			this.Row.SetFieldValueNull(1);
		}
		
		public static string FieldNameSupplementPlanDayKey {
			get {
				return "SupplementPlanDayKey";
			}
		}
		
		public string Supplement_Timing {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(2)));
			}
			set {
				this.Row.SetFieldValue(2, value);
			}
		}
		
		public bool IsSupplement_TimingNull() {
			return this.Row.IsFieldValueNull(2);
		}
		
		public void SetSupplement_TimingNull() {
			this.Row.SetFieldValueNull(2);
		}
		
		/// <summary>
		/// The column name is "Supplement Timing" with a space, unlike the property name
		/// Supplement_Timing, so name-based lookups need this string.
		/// </summary>
		public static string FieldNameSupplement_Timing {
			get {
				return "Supplement Timing";
			}
		}
		
		public int SupplementEventKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(3)));
			}
			set {
				this.Row.SetFieldValue(3, value);
			}
		}
		
		public bool IsSupplementEventKeyNull() {
			return this.Row.IsFieldValueNull(3);
		}
		
		public void SetSupplementEventKeyNull() {
			this.Row.SetFieldValueNull(3);
		}
		
		public static string FieldNameSupplementEventKey {
			get {
				return "SupplementEventKey";
			}
		}
		
		/// <summary>
		/// Reads the parent through the "SupplementEvents - SupEvent_Timing" relation, the same one
		/// SupplementEventsRow.GetSupEvent_TimingRows follows downward. Returns null when no parent
		/// is found; otherwise it wraps the row with the internal constructor, so Obj's table check
		/// is not repeated.
		/// </summary>
		public SupplementEventsRow GetSupplementEventsRow() {
			C1.Data.C1DataRow tempRow = this.Row.GetParentRow("SupplementEvents - SupEvent_Timing");
			if ((tempRow == null)) {
				return null;
			}
			return new SupplementEventsRow(tempRow);
		}
	}
}
