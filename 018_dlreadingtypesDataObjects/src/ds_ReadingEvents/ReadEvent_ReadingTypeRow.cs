/*
 * Wraps one C1DataRow of the ds_ReadingEvents rowset ReadEvent_ReadingType. Its eleven columns, at
 * positions 0 to 10, combine five integer keys with plan, timing, unit and type descriptions. Obj
 * accepts only rows whose dataset and rowset names both match, and the properties then address
 * columns purely by position. GetReadingEventTimingRow follows a named relation from this row to
 * its parent timing row and wraps it, returning null when there is none.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingEvents {
	
	/// <summary>
	/// Provides a strong-typed row instance for rowset 'ReadEvent_ReadingType'.
	/// </summary>
	public class ReadEvent_ReadingTypeRow {
		private C1.Data.C1DataRow _c1DataRow ;

		internal ReadEvent_ReadingTypeRow(C1.Data.C1DataRow dataRow) {
			_c1DataRow = dataRow ;
		}

		/// <summary>
		/// Gets the ReadEvent_ReadingTypeRow instance in accordance
		/// with the given C1DataRow instance. If the instance does not
		/// corresponding to an ReadEvent_ReadingTypeRow instance, returns null.
		/// </summary>
		public static ReadEvent_ReadingTypeRow Obj(C1.Data.C1DataRow dataRow) {
			if( dataRow == null || !dataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_ReadingType") )
				return null ;
			return new ReadEvent_ReadingTypeRow(dataRow) ;
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow ; } }

		public static string TableViewName { get { return "ReadEvent_ReadingType" ; } }
		
		public int ReadingPlanTypeKey { 
			// Integer keys are unboxed with an (int) cast, which throws InvalidCastException if
			// the value is stored as another numeric type such as a boxed long or short.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0) ;} 
			set { _c1DataRow.SetFieldValue(0, value) ;}
		}
		
		public bool IsReadingPlanTypeKeyNull() {
			return _c1DataRow.IsFieldValueNull(0) ;}
		
		public void SetReadingPlanTypeKeyNull() {
			_c1DataRow.SetFieldValueNull(0) ;}
				
		public static string FieldNameReadingPlanTypeKey { get { return "ReadingPlanTypeKey" ; } }
		
		public int ReadingEventTimingKey { 
			// ReadingEventTimingKey and ReadingPlanTimingKey are separate integer columns at 1 and
			// 2; swapping their indices would still compile but would read the wrong key.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1) ;} 
			set { _c1DataRow.SetFieldValue(1, value) ;}
		}
		
		public bool IsReadingEventTimingKeyNull() {
			return _c1DataRow.IsFieldValueNull(1) ;}
		
		public void SetReadingEventTimingKeyNull() {
			_c1DataRow.SetFieldValueNull(1) ;}
				
		public static string FieldNameReadingEventTimingKey { get { return "ReadingEventTimingKey" ; } }
		
		public int ReadingPlanTimingKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(2) ;} 
			set { _c1DataRow.SetFieldValue(2, value) ;}
		}
		
		public bool IsReadingPlanTimingKeyNull() {
			return _c1DataRow.IsFieldValueNull(2) ;}
		
		public void SetReadingPlanTimingKeyNull() {
			_c1DataRow.SetFieldValueNull(2) ;}
				
		public static string FieldNameReadingPlanTimingKey { get { return "ReadingPlanTimingKey" ; } }
		
		/// <summary>
		/// ReadingPlanDayKey sits at position 3 here but at position 0 in ReadEvent_PlanDayRow, so
		/// each class must keep its own index for the same-named column.
		/// </summary>
		public int ReadingPlanDayKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(3) ;} 
			set { _c1DataRow.SetFieldValue(3, value) ;}
		}
		
		public bool IsReadingPlanDayKeyNull() {
			return _c1DataRow.IsFieldValueNull(3) ;}
		
		public void SetReadingPlanDayKeyNull() {
			_c1DataRow.SetFieldValueNull(3) ;}
				
		public static string FieldNameReadingPlanDayKey { get { return "ReadingPlanDayKey" ; } }
		
		public int ReadingEventKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(4) ;} 
			set { _c1DataRow.SetFieldValue(4, value) ;}
		}
		
		public bool IsReadingEventKeyNull() {
			return _c1DataRow.IsFieldValueNull(4) ;}
		
		public void SetReadingEventKeyNull() {
			_c1DataRow.SetFieldValueNull(4) ;}
				
		public static string FieldNameReadingEventKey { get { return "ReadingEventKey" ; } }
		
		public string ReadingPlanName { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(5) ;} 
			set { _c1DataRow.SetFieldValue(5, value) ;}
		}
		
		public bool IsReadingPlanNameNull() {
			return _c1DataRow.IsFieldValueNull(5) ;}
		
		public void SetReadingPlanNameNull() {
			_c1DataRow.SetFieldValueNull(5) ;}
				
		public static string FieldNameReadingPlanName { get { return "ReadingPlanName" ; } }
		
		public int DayNbr { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(6) ;} 
			set { _c1DataRow.SetFieldValue(6, value) ;}
		}
		
		public bool IsDayNbrNull() {
			return _c1DataRow.IsFieldValueNull(6) ;}
		
		public void SetDayNbrNull() {
			_c1DataRow.SetFieldValueNull(6) ;}
				
		public static string FieldNameDayNbr { get { return "DayNbr" ; } }
		
		public string ReadingTimingDesc { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(7) ;} 
			set { _c1DataRow.SetFieldValue(7, value) ;}
		}
		
		public bool IsReadingTimingDescNull() {
			return _c1DataRow.IsFieldValueNull(7) ;}
		
		public void SetReadingTimingDescNull() {
			_c1DataRow.SetFieldValueNull(7) ;}
				
		public static string FieldNameReadingTimingDesc { get { return "ReadingTimingDesc" ; } }
		
		public string UOMDesc { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(8) ;} 
			set { _c1DataRow.SetFieldValue(8, value) ;}
		}
		
		public bool IsUOMDescNull() {
			return _c1DataRow.IsFieldValueNull(8) ;}
		
		public void SetUOMDescNull() {
			_c1DataRow.SetFieldValueNull(8) ;}
				
		public static string FieldNameUOMDesc { get { return "UOMDesc" ; } }
		
		public string ReadingTypeDesc { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(9) ;} 
			set { _c1DataRow.SetFieldValue(9, value) ;}
		}
		
		public bool IsReadingTypeDescNull() {
			return _c1DataRow.IsFieldValueNull(9) ;}
		
		public void SetReadingTypeDescNull() {
			_c1DataRow.SetFieldValueNull(9) ;}
				
		public static string FieldNameReadingTypeDesc { get { return "ReadingTypeDesc" ; } }
		
		public string Reading__Type { 
			// Position 10 is the last column this class reads.
			get { return (string)_c1DataRow.GetFieldValueNotNull(10) ;} 
			set { _c1DataRow.SetFieldValue(10, value) ;}
		}
		
		public bool IsReading__TypeNull() {
			return _c1DataRow.IsFieldValueNull(10) ;}
		
		public void SetReading__TypeNull() {
			_c1DataRow.SetFieldValueNull(10) ;}
				
		/// <summary>
		/// The column name has two spaces, "Reading  Type"; each space maps to an underscore in the
		/// property, which gives the double underscore in Reading__Type.
		/// </summary>
		public static string FieldNameReading__Type { get { return "Reading  Type" ; } }
		

		public ReadingEventTimingRow GetReadingEventTimingRow() {
			// The relation string joins the parent and child rowset names with " - ", and any
			// spelling difference from the schema's relation name makes the lookup miss.
			C1.Data.C1DataRow relative = _c1DataRow.GetParentRow("ReadingEventTiming - ReadEvent_ReadingType") ;
			if( relative == null ) return null ;

			// ReadingEventTimingRow is a separate typed wrapper, and building it through its
			// constructor makes no rowset-name check here.
			return new ReadingEventTimingRow(relative) ;
		}
		
	}
}
