/*
 * Wraps one C1DataRow of the ds_ReadingEvents rowset ReadEvent_PlanDay, exposing five columns by
 * fixed position and one method that moves to a parent row. Obj checks the rowset name before
 * wrapping. GetReadEvent_Athlete_InfoRow follows a named relation to the parent row and wraps that
 * row in its own typed class.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingEvents {
	
	/// <summary>
	/// Provides a strong-typed row instance for rowset 'ReadEvent_PlanDay'.
	/// </summary>
	public class ReadEvent_PlanDayRow {
		private C1.Data.C1DataRow _c1DataRow ;

		internal ReadEvent_PlanDayRow(C1.Data.C1DataRow dataRow) {
			_c1DataRow = dataRow ;
		}

		/// <summary>
		/// Gets the ReadEvent_PlanDayRow instance in accordance
		/// with the given C1DataRow instance. If the instance does not
		/// corresponding to an ReadEvent_PlanDayRow instance, returns null.
		/// </summary>
		public static ReadEvent_PlanDayRow Obj(C1.Data.C1DataRow dataRow) {
			if( dataRow == null || !dataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_PlanDay") )
				return null ;
			return new ReadEvent_PlanDayRow(dataRow) ;
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow ; } }

		public static string TableViewName { get { return "ReadEvent_PlanDay" ; } }
		
		public int ReadingPlanDayKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0) ;} 
			set { _c1DataRow.SetFieldValue(0, value) ;}
		}
		
		public bool IsReadingPlanDayKeyNull() {
			return _c1DataRow.IsFieldValueNull(0) ;}
		
		public void SetReadingPlanDayKeyNull() {
			_c1DataRow.SetFieldValueNull(0) ;}
				
		public static string FieldNameReadingPlanDayKey { get { return "ReadingPlanDayKey" ; } }
		
		public string ReadingPlanName { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(1) ;} 
			set { _c1DataRow.SetFieldValue(1, value) ;}
		}
		
		public bool IsReadingPlanNameNull() {
			return _c1DataRow.IsFieldValueNull(1) ;}
		
		public void SetReadingPlanNameNull() {
			_c1DataRow.SetFieldValueNull(1) ;}
				
		public static string FieldNameReadingPlanName { get { return "ReadingPlanName" ; } }
		
		public int DayNbr { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(2) ;} 
			set { _c1DataRow.SetFieldValue(2, value) ;}
		}
		
		public bool IsDayNbrNull() {
			return _c1DataRow.IsFieldValueNull(2) ;}
		
		public void SetDayNbrNull() {
			_c1DataRow.SetFieldValueNull(2) ;}
				
		public static string FieldNameDayNbr { get { return "DayNbr" ; } }
		
		/// <summary>
		/// This text column at position 3 is separate from ReadingPlanName at position 1; the two
		/// are read and written independently.
		/// </summary>
		public string Reading_Plan_Name { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(3) ;} 
			set { _c1DataRow.SetFieldValue(3, value) ;}
		}
		
		public bool IsReading_Plan_NameNull() {
			return _c1DataRow.IsFieldValueNull(3) ;}
		
		public void SetReading_Plan_NameNull() {
			_c1DataRow.SetFieldValueNull(3) ;}
				
		/// <summary>
		/// The column name keeps its spaces, "Reading Plan Name", while the property uses
		/// underscores, so lookups by name must use this string and not the property name.
		/// </summary>
		public static string FieldNameReading_Plan_Name { get { return "Reading Plan Name" ; } }
		
		public int AthleteKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(4) ;} 
			set { _c1DataRow.SetFieldValue(4, value) ;}
		}
		
		public bool IsAthleteKeyNull() {
			return _c1DataRow.IsFieldValueNull(4) ;}
		
		public void SetAthleteKeyNull() {
			_c1DataRow.SetFieldValueNull(4) ;}
				
		public static string FieldNameAthleteKey { get { return "AthleteKey" ; } }
		

		public ReadEvent_Athlete_InfoRow GetReadEvent_Athlete_InfoRow() {
			// The relation text must match the schema exactly, including the spaces around the
			// hyphen.
			C1.Data.C1DataRow relative = _c1DataRow.GetParentRow("ReadEvent_Athlete_Info - ReadEvent_PlanDay") ;
			// A missing parent is passed back as null, not wrapped.
			if( relative == null ) return null ;

			// Wraps through the constructor, not a checked Obj, so it relies on the relation to
			// deliver a row of the right rowset; a new wrapper is made on every call.
			return new ReadEvent_Athlete_InfoRow(relative) ;
		}
		
	}
}
