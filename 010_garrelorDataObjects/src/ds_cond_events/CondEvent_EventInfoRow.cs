using System;
using System.Data;
using C1.Data;

namespace garrelor.DataObjects.ds_cond_events {

	/// <summary>
	///A strongly-typed DataRow
	///</summary>
	public class CondEvent_EventInfoRow {

		///<summary>Represent underlying data row</summary>
		private C1.Data.C1DataRow _c1DataRow;

		///<summary>Internal constructor</summary>
		internal CondEvent_EventInfoRow(C1DataRow nativeDataRow){
			_c1DataRow = nativeDataRow;
		}

		///<summary>Create object wrapper over source data row</summary>
		public static CondEvent_EventInfoRow Obj(C1DataRow sourceDataRow){
			// Returns null unless the row belongs to the CondEvent_EventInfo rowset of
			// ds_cond_events.
			return (null == sourceDataRow || false == sourceDataRow.CheckFullRowsetName("ds_cond_events", "CondEvent_EventInfo")) ? null : new CondEvent_EventInfoRow(sourceDataRow);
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
						 return "CondEvent_EventInfo";
				}
		}


		#region ConditionEventKey property

		///<summary>Get or set column value</summary>
		public int ConditionEventKey {
			get{
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
				}
				set{
					_c1DataRow.SetFieldValue(0, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsConditionEventKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetConditionEventKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameConditionEventKey{
			get{
						 return "ConditionEventKey";
				}
		}

		#endregion

		#region Event_Plan_Desc property

		///<summary>Get or set column value</summary>
		public string Event_Plan_Desc {
			get{
				// Check IsEvent_Plan_DescNull first when the description may be empty.
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
				}
				set{
					_c1DataRow.SetFieldValue(1, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsEvent_Plan_DescNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetEvent_Plan_DescNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameEvent_Plan_Desc{
			get{
						 // The column name has spaces. Stored procedures must use this exact text.
						 return "Event Plan Desc";
				}
		}

		#endregion

		#region Parent row accesors
		///<summary>Return parent ConditionEventsRow</summary>
		public ConditionEventsRow GetConditionEventsRow() {
			// Must match the relation name declared on the ConditionEvents side, or no parent is
			// found.
			C1DataRow nativeDataRow = _c1DataRow.GetParentRow("ConditionEvents - CondEvent_EventInfo");
			// Returns null when the row has no parent under this relation.
			return (null == nativeDataRow) ? null : new ConditionEventsRow(nativeDataRow);
		}
		#endregion
	}
}
