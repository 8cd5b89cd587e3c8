using System;
using System.Data;
using C1.Data;

namespace garrelor.DataObjects.ds_recup_events {

	/// <summary>
	///A strongly-typed DataRow
	///</summary>
	public class RecupEvent_Athlete_InfoRow {

		///<summary>Represent underlying data row</summary>
		private C1.Data.C1DataRow _c1DataRow;

		///<summary>Internal constructor</summary>
		internal RecupEvent_Athlete_InfoRow(C1DataRow nativeDataRow){
			_c1DataRow = nativeDataRow;
		}

		///<summary>Create object wrapper over source data row</summary>
		public static RecupEvent_Athlete_InfoRow Obj(C1DataRow sourceDataRow){
			// Returns null for a null row or one outside the RecupEvent_Athlete_Info rowset.
			return (null == sourceDataRow || false == sourceDataRow.CheckFullRowsetName("ds_recup_events", "RecupEvent_Athlete_Info")) ? null : new RecupEvent_Athlete_InfoRow(sourceDataRow);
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
						 return "RecupEvent_Athlete_Info";
				}
		}


		#region TestGroupSubjectKey property

		///<summary>Get or set column value</summary>
		public int TestGroupSubjectKey {
			get{
				// Column 0 is TestGroupSubjectKey, which is the value child RecupEvents rows hold
				// in their own column 1.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
				}
				set{
					_c1DataRow.SetFieldValue(0, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsTestGroupSubjectKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetTestGroupSubjectKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameTestGroupSubjectKey{
			get{
						 return "TestGroupSubjectKey";
				}
		}

		#endregion

		#region AthleteName property

		///<summary>Get or set column value</summary>
		public string AthleteName {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
				}
				set{
					_c1DataRow.SetFieldValue(1, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsAthleteNameNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetAthleteNameNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameAthleteName{
			get{
						 return "AthleteName";
				}
		}

		#endregion

		#region TestGroupName property

		///<summary>Get or set column value</summary>
		public string TestGroupName {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(2));
				}
				set{
					_c1DataRow.SetFieldValue(2, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsTestGroupNameNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetTestGroupNameNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameTestGroupName{
			get{
						 return "TestGroupName";
				}
		}

		#endregion

		#region Group_Start_Date property

		///<summary>Get or set column value</summary>
		public DateTime Group_Start_Date {
			get{
				// Unboxing to DateTime needs a real DateTime. Test IsGroup_Start_DateNull first.
				return (DateTime)(_c1DataRow.GetFieldValueNotNull(3));
				}
				set{
					_c1DataRow.SetFieldValue(3, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsGroup_Start_DateNull(){
			return _c1DataRow.IsFieldValueNull(3);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetGroup_Start_DateNull(){
			_c1DataRow.SetFieldValueNull(3);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameGroup_Start_Date{
			get{
						 // The spaced column name must be quoted exactly in stored procedures.
						 return "Group Start Date";
				}
		}

		#endregion

		#region StudyName property

		///<summary>Get or set column value</summary>
		public string StudyName {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(4));
				}
				set{
					_c1DataRow.SetFieldValue(4, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsStudyNameNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetStudyNameNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameStudyName{
			get{
						 return "StudyName";
				}
		}

		#endregion

		#region AthleteKey property

		///<summary>Get or set column value</summary>
		public int AthleteKey {
			get{
				// AthleteKey sits at index 5 here, not 0 as in the fitness score rows. Do not
				// reuse indexes across classes.
				return (int)(_c1DataRow.GetFieldValueNotNull(5));
				}
				set{
					_c1DataRow.SetFieldValue(5, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsAthleteKeyNull(){
			return _c1DataRow.IsFieldValueNull(5);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetAthleteKeyNull(){
			_c1DataRow.SetFieldValueNull(5);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameAthleteKey{
			get{
						 return "AthleteKey";
				}
		}

		#endregion

		#region Child row accesors

		///<summary>Return RecupEventsRow rows related to this row</summary>
		public RecupEventsRow[] GetRecupEventsRows() {
			// This relation name must stay identical to the one used by
			// RecupEventsRow.GetRecupEvent_Athlete_InfoRow.
			C1DataRow[] nativeDataRows = _c1DataRow.GetChildRows("RecupEvent_Athlete_Info - RecupEvents");
			int cnt = nativeDataRows.Length;
			// An athlete row with no events yields a zero-length array, never null.
			RecupEventsRow[] returnRows = new RecupEventsRow[cnt];
			for (int i = 0; i < cnt; i++){
				// Each wrapper keeps the position of its native row.
				returnRows[i] = new RecupEventsRow(nativeDataRows[i]);
			}
			return returnRows;
		}

		///<summary>Returns related RecupEventsRow rows by using relation named RecupEvent_Athlete_Info - RecupEvents</summary>
		public static System.String RelationNameRecupEvent_Athlete_Info___RecupEvents {
			get {
				return "RecupEvent_Athlete_Info - RecupEvents";
			}
		}
		#endregion
	}
}
