/*
 * Typed wrapper over one SupPlan_TimingInfo row in the ds_supplementplans dataset, exposing an int
 * timing key (column 0) and a string timing description (column 1) with null tests, null setters
 * and static column names. Obj accepts a row only when it belongs to that dataset and table, and
 * one method climbs to the owning SupplementPlanTimingRow.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementplans {
	public class SupPlan_TimingInfoRow {
		
		private C1.Data.C1DataRow _c1DataRow;
		
		internal SupPlan_TimingInfoRow(C1.Data.C1DataRow c1DataRow) {
			_c1DataRow = c1DataRow;
		}
		
		public static SupPlan_TimingInfoRow Obj(C1.Data.C1DataRow c1DataRow) {
			if ((c1DataRow == null)) {
				return null;
			}
			if ((c1DataRow.CheckFullRowsetName("ds_supplementplans", "SupPlan_TimingInfo") == false)) {
				return null;
			}
			return new SupPlan_TimingInfoRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableViewName {
			get {
				return "SupPlan_TimingInfo";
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
		
		public string Timing_Info {
			get {
				return ((string)(this.Row.GetFieldValueNotNull(1)));
			}
			set {
				this.Row.SetFieldValue(1, value);
			}
		}
		
		public bool IsTiming_InfoNull() {
			return this.Row.IsFieldValueNull(1);
		}
		
		public void SetTiming_InfoNull() {
			this.Row.SetFieldValueNull(1);
		}
		
		/// <summary>
		/// The stored column name is "Timing Info" with a space, so name-based lookups must use
		/// this string rather than the property name.
		/// </summary>
		public static string FieldNameTiming_Info {
			get {
				return "Timing Info";
			}
		}
		
		/// <summary>
		/// Reads the parent through "SupplementPlanTiming - SupPlan_TimingInfo" and returns null
		/// when there is none; this class declares no relation-name constant for that relation.
		/// </summary>
		public SupplementPlanTimingRow GetSupplementPlanTimingRow() {
			C1.Data.C1DataRow tempRow = this.Row.GetParentRow("SupplementPlanTiming - SupPlan_TimingInfo");
			if ((tempRow == null)) {
				return null;
			}
			return new SupplementPlanTimingRow(tempRow);
		}
	}
}
