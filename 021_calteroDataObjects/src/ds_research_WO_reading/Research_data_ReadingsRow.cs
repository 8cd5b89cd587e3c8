/*
 * Wraps one reading row in the ds_research_WO_reading rowset and exposes eleven columns as typed
 * properties at fixed ordinals, among them plan, timing, type, dates and the reading value. Obj
 * guards entry by checking the rowset, and the static name properties give column names for access
 * by name. GetResearch_Ath_infoRow leads back to the athlete row, whose
 * GetResearch_data_ReadingsRows returns rows of this type.
 */
namespace caltero.DataObjects.ds_research_WO_reading
{
	public class Research_data_ReadingsRow
	{
		/// <summary>
		/// Shared with callers through Row; the wrapper keeps no copies, so each property read goes
		/// to the row at the moment of the call.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Research_data_ReadingsRow(C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		
		// returns a typed data row
		public static Research_data_ReadingsRow Obj(C1.Data.C1DataRow c1DataRow) 
		{
			// Unlike the top-level wrappers, the check names the ds_research_WO_reading rowset
			// along with the table; a row that fails it, or a null row, gives null.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_WO_reading", "Research_data_Readings"))
				return null;
				
			return new Research_data_ReadingsRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName
		{
			get { return "Research_data_Readings"; }
		}
		
		public int AthleteKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameAthleteKey
		{
			get { return "AthleteKey"; }
		}
		
		public int ReadingEventKey
		{
			// ReadingEventKey at ordinal 1 and ReadingEventTakenKey at ordinal 6 are separate int
			// columns; swapping their ordinals would still compile and read without error.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsReadingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetReadingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameReadingEventKey
		{
			get { return "ReadingEventKey"; }
		}
		
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}
		
		public string ReadingPlanName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsReadingPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetReadingPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameReadingPlanName
		{
			get { return "ReadingPlanName"; }
		}
		
		public string ReadingTimingDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsReadingTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetReadingTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameReadingTimingDesc
		{
			get { return "ReadingTimingDesc"; }
		}
		
		public string ReadingTypeDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsReadingTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetReadingTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameReadingTypeDesc
		{
			get { return "ReadingTypeDesc"; }
		}
		
		public int ReadingEventTakenKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		
		public bool IsReadingEventTakenKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetReadingEventTakenKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameReadingEventTakenKey
		{
			get { return "ReadingEventTakenKey"; }
		}
		
		public System.DateTime Reading_Date_From
		{
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}
		
		public bool IsReading_Date_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetReading_Date_FromNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameReading_Date_From
		{
			// The column name uses spaces while the property uses underscores, so
			// Reading_Date_From maps to the name Reading Date From returned here.
			get { return "Reading Date From"; }
		}
		
		public System.DateTime Reading_Date_To
		{
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}
		
		public bool IsReading_Date_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetReading_Date_ToNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameReading_Date_To
		{
			get { return "Reading Date To"; }
		}
		
		public decimal ReadingValue
		{
			// ReadingValue is the only decimal column among these wrappers, so the cast needs a
			// boxed decimal; an int or double stored here throws InvalidCastException.
			get { return (decimal)_c1DataRow.GetFieldValueNotNull(9); }
			set { _c1DataRow.SetFieldValue(9, value); }
		}
		
		public bool IsReadingValueNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetReadingValueNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameReadingValue
		{
			get { return "ReadingValue"; }
		}
		
		public int ReadingTypeKey
		{
			// ReadingTypeKey sits at ordinal 10, after the value and not next to ReadingTypeDesc
			// at ordinal 5; the ordinals follow the rowset's column order, not the grouping by
			// meaning.
			get { return (int)_c1DataRow.GetFieldValueNotNull(10); }
			set { _c1DataRow.SetFieldValue(10, value); }
		}
		
		public bool IsReadingTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetReadingTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}
		
		public static string FieldNameReadingTypeKey
		{
			get { return "ReadingTypeKey"; }
		}
		
		public Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// Returns null when there is no parent; the relation string must stay equal to the one
			// in Research_Ath_infoRow.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_Readings");
			return row != null ? new Research_Ath_infoRow(row) : null;
		}
	}
}
