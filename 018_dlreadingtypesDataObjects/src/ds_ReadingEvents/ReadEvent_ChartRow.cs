/*
 * Wraps one C1DataRow of the ds_ReadingEvents rowset ReadEvent_Chart, which has eight columns: an
 * integer key, five text descriptions, an event date and a decimal reading value. Obj validates
 * the rowset name and returns null on a mismatch. Each property then reads or writes its column by
 * fixed position 0 to 7. Every column has the same set: a typed accessor, a null test, a null
 * setter, and a static name string for code that addresses columns by name.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingEvents {
	
	/// <summary>
	/// Provides a strong-typed row instance for rowset 'ReadEvent_Chart'.
	/// </summary>
	public class ReadEvent_ChartRow {
		private C1.Data.C1DataRow _c1DataRow ;

		internal ReadEvent_ChartRow(C1.Data.C1DataRow dataRow) {
			_c1DataRow = dataRow ;
		}

		/// <summary>
		/// Gets the ReadEvent_ChartRow instance in accordance
		/// with the given C1DataRow instance. If the instance does not
		/// corresponding to an ReadEvent_ChartRow instance, returns null.
		/// </summary>
		public static ReadEvent_ChartRow Obj(C1.Data.C1DataRow dataRow) {
			// CheckFullRowsetName takes the dataset name and the rowset name separately, and both
			// must match for the row to be wrapped.
			if( dataRow == null || !dataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_Chart") )
				return null ;
			return new ReadEvent_ChartRow(dataRow) ;
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow ; } }

		public static string TableViewName { get { return "ReadEvent_Chart" ; } }
		
		public int ReadingEventTakenKey { 
			// Indices are positional: this assumes ReadingEventTakenKey is column 0. Reordering
			// the rowset's columns would move every accessor in this class onto the wrong field
			// without any compile error.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0) ;} 
			set { _c1DataRow.SetFieldValue(0, value) ;}
		}
		
		public bool IsReadingEventTakenKeyNull() {
			return _c1DataRow.IsFieldValueNull(0) ;}
		
		public void SetReadingEventTakenKeyNull() {
			_c1DataRow.SetFieldValueNull(0) ;}
				
		public static string FieldNameReadingEventTakenKey { get { return "ReadingEventTakenKey" ; } }
		
		public string AthleteName { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(1) ;} 
			set { _c1DataRow.SetFieldValue(1, value) ;}
		}
		
		public bool IsAthleteNameNull() {
			return _c1DataRow.IsFieldValueNull(1) ;}
		
		public void SetAthleteNameNull() {
			_c1DataRow.SetFieldValueNull(1) ;}
				
		public static string FieldNameAthleteName { get { return "AthleteName" ; } }
		
		public string EventStatusDesc { 
			// Text columns use a reference cast, so a stored object that is not a string throws
			// InvalidCastException instead of being converted.
			get { return (string)_c1DataRow.GetFieldValueNotNull(2) ;} 
			set { _c1DataRow.SetFieldValue(2, value) ;}
		}
		
		public bool IsEventStatusDescNull() {
			return _c1DataRow.IsFieldValueNull(2) ;}
		
		public void SetEventStatusDescNull() {
			_c1DataRow.SetFieldValueNull(2) ;}
				
		public static string FieldNameEventStatusDesc { get { return "EventStatusDesc" ; } }
		
		public string ReadingPlanName { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(3) ;} 
			set { _c1DataRow.SetFieldValue(3, value) ;}
		}
		
		public bool IsReadingPlanNameNull() {
			return _c1DataRow.IsFieldValueNull(3) ;}
		
		public void SetReadingPlanNameNull() {
			_c1DataRow.SetFieldValueNull(3) ;}
				
		public static string FieldNameReadingPlanName { get { return "ReadingPlanName" ; } }
		
		public string ReadingTimingDesc { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(4) ;} 
			set { _c1DataRow.SetFieldValue(4, value) ;}
		}
		
		public bool IsReadingTimingDescNull() {
			return _c1DataRow.IsFieldValueNull(4) ;}
		
		public void SetReadingTimingDescNull() {
			_c1DataRow.SetFieldValueNull(4) ;}
				
		public static string FieldNameReadingTimingDesc { get { return "ReadingTimingDesc" ; } }
		
		public string ReadingTypeDesc { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(5) ;} 
			set { _c1DataRow.SetFieldValue(5, value) ;}
		}
		
		public bool IsReadingTypeDescNull() {
			return _c1DataRow.IsFieldValueNull(5) ;}
		
		public void SetReadingTypeDescNull() {
			_c1DataRow.SetFieldValueNull(5) ;}
				
		public static string FieldNameReadingTypeDesc { get { return "ReadingTypeDesc" ; } }
		
		public System.DateTime ReadingEventDate { 
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(6) ;} 
			set { _c1DataRow.SetFieldValue(6, value) ;}
		}
		
		public bool IsReadingEventDateNull() {
			return _c1DataRow.IsFieldValueNull(6) ;}
		
		public void SetReadingEventDateNull() {
			_c1DataRow.SetFieldValueNull(6) ;}
				
		public static string FieldNameReadingEventDate { get { return "ReadingEventDate" ; } }
		
		public decimal ReadingValue { 
			// Unboxing to decimal requires a boxed decimal; a boxed double or int fails even when
			// its number would fit, e.g. a stored 72.5 as double throws.
			get { return (decimal)_c1DataRow.GetFieldValueNotNull(7) ;} 
			set { _c1DataRow.SetFieldValue(7, value) ;}
		}
		
		public bool IsReadingValueNull() {
			return _c1DataRow.IsFieldValueNull(7) ;}
		
		public void SetReadingValueNull() {
			// Use this instead of the ReadingValue setter, which takes a non-nullable decimal and
			// so cannot express an empty column.
			_c1DataRow.SetFieldValueNull(7) ;}
				
		public static string FieldNameReadingValue { get { return "ReadingValue" ; } }
		

	}
}
