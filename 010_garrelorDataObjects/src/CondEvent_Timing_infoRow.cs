/*
 * Wraps one row of the CondEvent_Timing_info rowset so callers can read and write its six columns
 * through typed properties instead of raw ordinals. Each column has a property, a null test, a
 * null setter and a static name constant, and all of them act on the one shared C1DataRow. Outside
 * code gets instances through Obj, which checks the row. ConditionEventTimingRow builds them
 * directly with the internal constructor when it lists child rows. GetConditionEventTimingRow
 * climbs back up to the owning ConditionEventTiming row.
 */
namespace garrelor.DataObjects {
using System;
using System.Windows;

	    /// <summary>
	    /// Wrapper for the database row. Provides strongly-typed setter and
	    ///  getter methods, along with methods to get parent- and child- rows
	    ///  along defined relations.
	    /// </summary>
public class CondEvent_Timing_infoRow {
		
		/// <summary>
		/// The wrapper's only state; every accessor reads and writes this row by column ordinal.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Makes no null or rowset check. ConditionEventTimingRow.GetCondEvent_Timing_infoRows uses
		/// it for rows it has already fetched along the relation.
		/// </summary>
		internal CondEvent_Timing_infoRow(C1.Data.C1DataRow row) {
			this._c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null when the row is null or belongs to another rowset, so callers must test the
		/// result before using it.
		/// </summary>
		public static CondEvent_Timing_infoRow Obj(C1.Data.C1DataRow row) {
			if ((row == null) || !row.CheckFullRowsetName("", "CondEvent_Timing_info")) {
				return null;
			}
			return new CondEvent_Timing_infoRow(row);
		}		
		
		public C1.Data.C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}
		
		public static string TableName {
			get {
				return "CondEvent_Timing_info";
			}
		}
		
		
		#region ConditionEventTimingKey

		/// <summary>
		/// Ordinal 0 must match the column's position in the rowset. The getter casts with no null
		/// test of its own, so call IsConditionEventTimingKeyNull first wherever the value may be
		/// empty.
		/// </summary>
		public int ConditionEventTimingKey {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
                this._c1DataRow.SetFieldValue(0, value);
            }
		}
		public bool IsConditionEventTimingKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetConditionEventTimingKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameConditionEventTimingKey {
			get {
				return "ConditionEventTimingKey";
			}
		}
		#endregion
		#region ConditionPlanName

		public string ConditionPlanName {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
                this._c1DataRow.SetFieldValue(1, value);
            }
		}
		public bool IsConditionPlanNameNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetConditionPlanNameNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameConditionPlanName {
			get {
				return "ConditionPlanName";
			}
		}
		#endregion
		#region DayNbr

		public int DayNbr {
			get {
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
                this._c1DataRow.SetFieldValue(2, value);
            }
		}
		public bool IsDayNbrNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetDayNbrNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameDayNbr {
			get {
				return "DayNbr";
			}
		}
		#endregion
		#region EventDate

		public System.DateTime EventDate {
			get {
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
                this._c1DataRow.SetFieldValue(3, value);
            }
		}
		public bool IsEventDateNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetEventDateNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameEventDate {
			get {
				return "EventDate";
			}
		}
		#endregion
		#region ConditionTimingDesc

		public string ConditionTimingDesc {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
                this._c1DataRow.SetFieldValue(4, value);
            }
		}
		public bool IsConditionTimingDescNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetConditionTimingDescNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameConditionTimingDesc {
			get {
				return "ConditionTimingDesc";
			}
		}
		#endregion
		#region Timing Info

		/// <summary>
		/// The property name has an underscore, but FieldNameTiming_Info gives the column name with
		/// a space. Lookups by name must use that constant, not the property name.
		/// </summary>
		public string Timing_Info {
			get {
				return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
                this._c1DataRow.SetFieldValue(5, value);
            }
		}
		public bool IsTiming_InfoNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetTiming_InfoNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameTiming_Info {
			get {
				return "Timing Info";
			}
		}
		#endregion
			/// <summary>
			/// Follows the relation to the parent row and returns null when none is found. The
			/// relation string must match the one ConditionEventTimingRow uses to list these rows
			/// as its children.
			/// </summary>
			public ConditionEventTimingRow GetConditionEventTimingRow() {
				C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ConditionEventTiming - CondEvent_Timing_info");
				if ((parentRow == null))
                {
                    return null;
                }
				else
                {
                    return new ConditionEventTimingRow(parentRow);
                }
			}
	}
}
