using System;
using System.Data;
using C1.Data;

namespace garrelor.DataObjects.ds_recup_events {

	/// <summary>
	///A strongly-typed DataRow
	///</summary>
	public class RecupEventsRow {

		///<summary>Represent underlying data row</summary>
		private C1.Data.C1DataRow _c1DataRow;

		///<summary>Internal constructor</summary>
		internal RecupEventsRow(C1DataRow nativeDataRow){
			_c1DataRow = nativeDataRow;
		}

		///<summary>Create object wrapper over source data row</summary>
		public static RecupEventsRow Obj(C1DataRow sourceDataRow){
			// Returns null for a null row or one outside the RecupEvents rowset of
			// ds_recup_events.
			return (null == sourceDataRow || false == sourceDataRow.CheckFullRowsetName("ds_recup_events", "RecupEvents")) ? null : new RecupEventsRow(sourceDataRow);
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
						 return "RecupEvents";
				}
		}


		#region RecupEventKey property

		///<summary>Get or set column value</summary>
		public int RecupEventKey {
			get{
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
				}
				set{
					_c1DataRow.SetFieldValue(0, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsRecupEventKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetRecupEventKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameRecupEventKey{
			get{
						 return "RecupEventKey";
				}
		}

		#endregion

		#region TestGroupSubjectKey property

		///<summary>Get or set column value</summary>
		public int TestGroupSubjectKey {
			get{
				// This column links the event to its athlete info parent through the relation
				// below.
				return (int)(_c1DataRow.GetFieldValueNotNull(1));
				}
				set{
					_c1DataRow.SetFieldValue(1, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsTestGroupSubjectKeyNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetTestGroupSubjectKeyNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameTestGroupSubjectKey{
			get{
						 return "TestGroupSubjectKey";
				}
		}

		#endregion

		#region ActiveFlag property

		///<summary>Get or set column value</summary>
		public bool ActiveFlag {
			get{
				return (bool)(_c1DataRow.GetFieldValueNotNull(2));
				}
				set{
					_c1DataRow.SetFieldValue(2, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsActiveFlagNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetActiveFlagNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameActiveFlag{
			get{
						 return "ActiveFlag";
				}
		}

		#endregion

		#region EventDate property

		///<summary>Get or set column value</summary>
		public DateTime EventDate {
			get{
				// EventDate and EventTime are separate columns. Both unbox to DateTime, and each
				// needs its own null check.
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

		#region Notes property

		///<summary>Get or set column value</summary>
		public string Notes {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(4));
				}
				set{
					_c1DataRow.SetFieldValue(4, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsNotesNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetNotesNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameNotes{
			get{
						 return "Notes";
				}
		}

		#endregion

		#region EventTime property

		///<summary>Get or set column value</summary>
		public DateTime EventTime {
			get{
				// Unboxing fails on an empty column. Check IsEventTimeNull first.
				return (DateTime)(_c1DataRow.GetFieldValueNotNull(5));
				}
				set{
					_c1DataRow.SetFieldValue(5, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsEventTimeNull(){
			return _c1DataRow.IsFieldValueNull(5);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetEventTimeNull(){
			_c1DataRow.SetFieldValueNull(5);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameEventTime{
			get{
						 return "EventTime";
				}
		}

		#endregion

		#region EventStatus property

		///<summary>Get or set column value</summary>
		public int EventStatus {
			get{
				// The int cast needs a stored int. Test IsEventStatusNull before reading.
				return (int)(_c1DataRow.GetFieldValueNotNull(6));
				}
				set{
					_c1DataRow.SetFieldValue(6, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsEventStatusNull(){
			return _c1DataRow.IsFieldValueNull(6);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetEventStatusNull(){
			_c1DataRow.SetFieldValueNull(6);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameEventStatus{
			get{
						 return "EventStatus";
				}
		}

		#endregion

		#region Parent row accesors
		///<summary>Return parent RecupEvent_Athlete_InfoRow</summary>
		public RecupEvent_Athlete_InfoRow GetRecupEvent_Athlete_InfoRow() {
			// The relation name must match the one in RecupEvent_Athlete_InfoRow, or the parent is
			// not found.
			C1DataRow nativeDataRow = _c1DataRow.GetParentRow("RecupEvent_Athlete_Info - RecupEvents");
			// Returns null when the event has no athlete info parent.
			return (null == nativeDataRow) ? null : new RecupEvent_Athlete_InfoRow(nativeDataRow);
		}
		#endregion

		#region Child row accesors

		///<summary>Return RecupEventTypesRow rows related to this row</summary>
		public RecupEventTypesRow[] GetRecupEventTypesRows() {
			// Must equal RelationNameRecupEvents___RecupEventTypes below.
			C1DataRow[] nativeDataRows = _c1DataRow.GetChildRows("RecupEvents - RecupEventTypes");
			int cnt = nativeDataRows.Length;
			// No child types gives an empty array, never null.
			RecupEventTypesRow[] returnRows = new RecupEventTypesRow[cnt];
			for (int i = 0; i < cnt; i++){
				returnRows[i] = new RecupEventTypesRow(nativeDataRows[i]);
			}
			return returnRows;
		}

		///<summary>Returns related RecupEventTypesRow rows by using relation named RecupEvents - RecupEventTypes</summary>
		public static System.String RelationNameRecupEvents___RecupEventTypes {
			get {
				return "RecupEvents - RecupEventTypes";
			}
		}
		#endregion
	}
}
