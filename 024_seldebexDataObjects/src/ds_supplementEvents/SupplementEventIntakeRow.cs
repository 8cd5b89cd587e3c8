/*
 * Typed wrapper over one SupplementEventIntake row in ds_supplementEvents with six positional
 * columns: intake key, timing key, plan supplement key, a float dosage, string notes and a bool
 * consumed flag. Each column gets a typed accessor, a null test, a null setter and a static
 * column-name string. The parent method returns the SupplementEventTimingRow this intake belongs
 * to, the reverse of SupplementEventTimingRow.GetSupplementEventIntakeRows.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents {
	public class SupplementEventIntakeRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SupplementEventIntakeRow(C1.Data.C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row or for one that fails the
		/// ds_supplementEvents/SupplementEventIntake check.
		/// </summary>
		public static SupplementEventIntakeRow Obj(C1.Data.C1DataRow c1DataRow) {
			if ((c1DataRow == null)) {
				return null;
			}
			if ((c1DataRow.CheckFullRowsetName("ds_supplementEvents", "SupplementEventIntake") == false)) {
				return null;
			}
			return new SupplementEventIntakeRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "SupplementEventIntake";
			}
		}
		
		public int SupplementEventIntakeKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(0)));
			}
			set {
				this.Row.SetFieldValue(0, value);
			}
		}
		
		public bool IsSupplementEventIntakeKeyNull() {
			return this.Row.IsFieldValueNull(0);
		}
		
		public void SetSupplementEventIntakeKeyNull() {
			this.Row.SetFieldValueNull(0);
		}
		
		public static string FieldNameSupplementEventIntakeKey {
			get {
				return "SupplementEventIntakeKey";
			}
		}
		
		public int SupplementEventTimingKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(1)));
			}
			set {
				this.Row.SetFieldValue(1, value);
			}
		}
		
		public bool IsSupplementEventTimingKeyNull() {
			return this.Row.IsFieldValueNull(1);
		}
		
		public void SetSupplementEventTimingKeyNull() {
			this.Row.SetFieldValueNull(1);
		}
		
		public static string FieldNameSupplementEventTimingKey {
			get {
				return "SupplementEventTimingKey";
			}
		}
		
		public int SupplementPlanSupKey {
			get {
				return ((int)(this.Row.GetFieldValueNotNull(2)));
			}
			set {
				this.Row.SetFieldValue(2, value);
			}
		}
		
		public bool IsSupplementPlanSupKeyNull() {
			return this.Row.IsFieldValueNull(2);
		}
		
		public void SetSupplementPlanSupKeyNull() {
			this.Row.SetFieldValueNull(2);
		}
		
		public static string FieldNameSupplementPlanSupKey {
			get {
				return "SupplementPlanSupKey";
			}
		}
		
		/// <summary>
		/// Column 3 is unboxed directly to float, so a boxed double or decimal in this column
		/// throws InvalidCastException instead of converting; the stored value must be
		/// single-precision.
		/// </summary>
		public float Dosage {
			get {
				return ((float)(this.Row.GetFieldValueNotNull(3)));
			}
			set {
				this.Row.SetFieldValue(3, value);
			}
		}
		
		public bool IsDosageNull() {
			return this.Row.IsFieldValueNull(3);
		}
		
		public void SetDosageNull() {
			this.Row.SetFieldValueNull(3);
		}
		
		public static string FieldNameDosage {
			get {
				return "Dosage";
			}
		}
		
		public string Notes {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(4)));
			}
			set {
				this.Row.SetFieldValue(4, value);
			}
		}
		
		public bool IsNotesNull() {
			return this.Row.IsFieldValueNull(4);
		}
		
		public void SetNotesNull() {
			this.Row.SetFieldValueNull(4);
		}
		
		public static string FieldNameNotes {
			get {
				return "Notes";
			}
		}
		
		/// <summary>
		/// Column 5 is unboxed to bool. Because bool has no null state, a row with no recorded
		/// value has to be detected with IsConsumedFlagNull.
		/// </summary>
		public bool ConsumedFlag {
			get {
				return ((bool)(this.Row.GetFieldValueNotNull(5)));
			}
			set {
				this.Row.SetFieldValue(5, value);
			}
		}
		
		public bool IsConsumedFlagNull() {
			return this.Row.IsFieldValueNull(5);
		}
		
		public void SetConsumedFlagNull() {
			this.Row.SetFieldValueNull(5);
		}
		
		public static string FieldNameConsumedFlag {
			get {
				return "ConsumedFlag";
			}
		}
		
		/// <summary>
		/// Returns null when GetParentRow finds no parent through "SupplementEventTiming -
		/// SupplementEventIntake"; otherwise it wraps the parent without the table check that Obj
		/// performs.
		/// </summary>
		public SupplementEventTimingRow GetSupplementEventTimingRow() {
			C1.Data.C1DataRow tempRow = this.Row.GetParentRow("SupplementEventTiming - SupplementEventIntake");
			if ((tempRow == null)) {
				return null;
			}
			return new SupplementEventTimingRow(tempRow);
		}
	}
}
