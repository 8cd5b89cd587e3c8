using System;
using System.Data;
using C1.Data;

namespace garrelor.DataObjects.ds_cond_events {

	/// <summary>
	///A strongly-typed DataRow
	///</summary>
	public class CondEvent_Timing_infoRow {

		///<summary>Represent underlying data row</summary>
		private C1.Data.C1DataRow _c1DataRow;

		///<summary>Internal constructor</summary>
		internal CondEvent_Timing_infoRow(C1DataRow nativeDataRow){
			_c1DataRow = nativeDataRow;
		}

		///<summary>Create object wrapper over source data row</summary>
		public static CondEvent_Timing_infoRow Obj(C1DataRow sourceDataRow){
			// Returns null both for a null row and for a row from another rowset, so callers must
			// check for null. The internal constructor skips this check.
			return (null == sourceDataRow || false == sourceDataRow.CheckFullRowsetName("ds_cond_events", "CondEvent_Timing_info")) ? null : new CondEvent_Timing_infoRow(sourceDataRow);
			}

		///<summary>Return underlying data row</summary>
		public C1DataRow Row{
			get{
					return _c1DataRow;
			}
		}

		///<summary>String representing view name used to access this table from stored procedures</summary>
		public static string TableViewName{
			get{
						 return "CondEvent_Timing_info";
				}
		}


		#region ConditionEventTimingKey property

		///<summary>Get or set column value</summary>
		public int ConditionEventTimingKey {
			get{
				// Column positions are fixed by index. Reordering the columns in the rowset would
				// silently map every property to the wrong column.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
				}
				set{
					_c1DataRow.SetFieldValue(0, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsConditionEventTimingKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetConditionEventTimingKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameConditionEventTimingKey{
			get{
						 return "ConditionEventTimingKey";
				}
		}

		#endregion

		#region ConditionPlanName property

		///<summary>Get or set column value</summary>
		public string ConditionPlanName {
			get{
				// The cast expects a string. Use IsConditionPlanNameNull to tell an empty column
				// apart from a real value.
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
				}
				set{
					_c1DataRow.SetFieldValue(1, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsConditionPlanNameNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetConditionPlanNameNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameConditionPlanName{
			get{
						 return "ConditionPlanName";
				}
		}

		#endregion

		#region DayNbr property

		///<summary>Get or set column value</summary>
		public int DayNbr {
			get{
				return (int)(_c1DataRow.GetFieldValueNotNull(2));
				}
				set{
					_c1DataRow.SetFieldValue(2, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsDayNbrNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetDayNbrNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameDayNbr{
			get{
						 return "DayNbr";
				}
		}

		#endregion

		#region EventDate property

		///<summary>Get or set column value</summary>
		public DateTime EventDate {
			get{
				// Unboxing to DateTime fails unless the stored value is a DateTime, so test
				// IsEventDateNull first for rows without a date.
				return (DateTime)(_c1DataRow.GetFieldValueNotNull(3));
				}
				set{
					_c1DataRow.SetFieldValue(3, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsEventDateNull(){
			return _c1DataRow.IsFieldValueNull(3);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetEventDateNull(){
			_c1DataRow.SetFieldValueNull(3);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameEventDate{
			get{
						 return "EventDate";
				}
		}

		#endregion

		#region ConditionTimingDesc property

		///<summary>Get or set column value</summary>
		public string ConditionTimingDesc {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(4));
				}
				set{
					_c1DataRow.SetFieldValue(4, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsConditionTimingDescNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetConditionTimingDescNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameConditionTimingDesc{
			get{
						 return "ConditionTimingDesc";
				}
		}

		#endregion

		#region Timing_Info property

		///<summary>Get or set column value</summary>
		public string Timing_Info {
			get{
				// Index 5 must stay in step with the column named "Timing Info" below.
				return (string)(_c1DataRow.GetFieldValueNotNull(5));
				}
				set{
					_c1DataRow.SetFieldValue(5, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsTiming_InfoNull(){
			return _c1DataRow.IsFieldValueNull(5);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetTiming_InfoNull(){
			_c1DataRow.SetFieldValueNull(5);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameTiming_Info{
			get{
						 // The column name contains a space while the property uses an underscore.
						 // Queries must quote this exact text, not the property name.
						 return "Timing Info";
				}
		}

		#endregion

		#region Parent row accesors
		///<summary>Return parent ConditionEventTimingRow</summary>
		public ConditionEventTimingRow GetConditionEventTimingRow() {
			// This relation name must match the one used by the parent's child accessor exactly,
			// or no parent is found.
			C1DataRow nativeDataRow = _c1DataRow.GetParentRow("ConditionEventTiming - CondEvent_Timing_info");
			// A missing parent gives null rather than an empty wrapper.
			return (null == nativeDataRow) ? null : new ConditionEventTimingRow(nativeDataRow);
		}
		#endregion
	}
}
