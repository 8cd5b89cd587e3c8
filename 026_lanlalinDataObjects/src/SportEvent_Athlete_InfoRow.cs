/*
 * Wraps one C1DataRow from the SportEvent_Athlete_Info rowset, exposing five columns by position
 * as typed properties, each with a null test and a null setter. Obj checks the rowset name before
 * wrapping. Two child lookups follow named relations to the SportEvent_PlanTiming and SportEvents
 * rowsets and wrap every child row they return; the class keeps no state beyond the row reference.
 */
namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong named DataRow class.
	///</summary>
	public class SportEvent_Athlete_InfoRow
	{
		private C1.Data.C1DataRow _dataRow;
		
		internal SportEvent_Athlete_InfoRow( C1.Data.C1DataRow dr )
		{
			this._dataRow = dr;
		}
		
		public static SportEvent_Athlete_InfoRow Obj( C1.Data.C1DataRow dr )
		{
			// A non-null result means dr was present and its rowset name matched
			// SportEvent_Athlete_Info.
			return dr == null || !dr.CheckFullRowsetName("", "SportEvent_Athlete_Info") ? null : new SportEvent_Athlete_InfoRow( dr );
		}
		
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _dataRow;
			}
		}
		
		public static string TableName
		{
			get
			{
				return "SportEvent_Athlete_Info";
			}
		}
		
		public int TestGroupSubjectKey
		{
			get
			{
				// Position 0 must stay in step with the column order; check
				// IsTestGroupSubjectKeyNull first when the column may be null, since an int cannot
				// carry null.
				return (int)_dataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_dataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsTestGroupSubjectKeyNull()
		{
			return _dataRow.IsFieldValueNull(0);
		}
		
		public void SetTestGroupSubjectKeyNull()
		{
			_dataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameTestGroupSubjectKey
		{
			get
			{
				return "TestGroupSubjectKey";
			}
		}
		
		public string AthleteName
		{
			get
			{
				return (string)_dataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_dataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsAthleteNameNull()
		{
			return _dataRow.IsFieldValueNull(1);
		}
		
		public void SetAthleteNameNull()
		{
			_dataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		
		public string TestGroupName
		{
			get
			{
				return (string)_dataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_dataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsTestGroupNameNull()
		{
			return _dataRow.IsFieldValueNull(2);
		}
		
		public void SetTestGroupNameNull()
		{
			_dataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameTestGroupName
		{
			get
			{
				return "TestGroupName";
			}
		}
		
		public string StudyName
		{
			get
			{
				return (string)_dataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_dataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsStudyNameNull()
		{
			return _dataRow.IsFieldValueNull(3);
		}
		
		public void SetStudyNameNull()
		{
			_dataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameStudyName
		{
			get
			{
				return "StudyName";
			}
		}
		
		public int UOMClassKey
		{
			get
			{
				// UOMClassKey is column 4, the last one this class reads, so the wrapper covers
				// columns 0 through 4.
				return (int)_dataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_dataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsUOMClassKeyNull()
		{
			return _dataRow.IsFieldValueNull(4);
		}
		
		public void SetUOMClassKeyNull()
		{
			_dataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameUOMClassKey
		{
			get
			{
				return "UOMClassKey";
			}
		}
		public SportEvent_PlanTimingRow[] GetSportEvent_PlanTimingRows()
		{
			// The relation name comes from the property below, so renaming the relation in the
			// schema means changing that string too.
			C1.Data.C1DataRow[] rows = this._dataRow.GetChildRows( RelationNameSportEvent_Athlete_Info___SportEvent_PlanTiming );
			int nCount = rows.Length;
			SportEvent_PlanTimingRow[] strongRows = new SportEvent_PlanTimingRow[nCount];
			for( int i = 0; i < nCount; i++ )
			{
				strongRows[i] = new SportEvent_PlanTimingRow( rows[i] );
			}
			// The array has exactly one entry per child row, in the order the row returned them,
			// and is empty when there are none.
			return strongRows;
		}
		public static string RelationNameSportEvent_Athlete_Info___SportEvent_PlanTiming
		{
			get
			{
				return "SportEvent_Athlete_Info - SportEvent_PlanTiming";
			}
		}
		public SportEventsRow[] GetSportEventsRows()
		{
			C1.Data.C1DataRow[] rows = this._dataRow.GetChildRows( RelationNameSportEvent_Athlete_Info___SportEvents );
			int nCount = rows.Length;
			SportEventsRow[] strongRows = new SportEventsRow[nCount];
			for( int i = 0; i < nCount; i++ )
			{
				strongRows[i] = new SportEventsRow( rows[i] );
			}
			return strongRows;
		}
		public static string RelationNameSportEvent_Athlete_Info___SportEvents
		{
			get
			{
				return "SportEvent_Athlete_Info - SportEvents";
			}
		}
	}
}
