/*
 * Wraps one C1DataRow of the ds_ReadingEvents rowset ReadEvent_Timing_Info. It exposes a timing
 * key, a timing description and a text column named "Timing Info" at positions 0 to 2. Obj checks
 * the rowset name before wrapping, and GetReadingEventTimingRow reaches the parent timing row
 * through a named relation and wraps it in its own typed class.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingEvents {
	
	/// <summary>
	/// Provides a strong-typed row instance for rowset 'ReadEvent_Timing_Info'.
	/// </summary>
	public class ReadEvent_Timing_InfoRow {
		private C1.Data.C1DataRow _c1DataRow ;

		internal ReadEvent_Timing_InfoRow(C1.Data.C1DataRow dataRow) {
			_c1DataRow = dataRow ;
		}

		/// <summary>
		/// Gets the ReadEvent_Timing_InfoRow instance in accordance
		/// with the given C1DataRow instance. If the instance does not
		/// corresponding to an ReadEvent_Timing_InfoRow instance, returns null.
		/// </summary>
		public static ReadEvent_Timing_InfoRow Obj(C1.Data.C1DataRow dataRow) {
			if( dataRow == null || !dataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_Timing_Info") )
				return null ;
			return new ReadEvent_Timing_InfoRow(dataRow) ;
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow ; } }

		public static string TableViewName { get { return "ReadEvent_Timing_Info" ; } }
		
		public int ReadingEventTimingKey { 
			// The key is unboxed straight to int, so a stored value of any other numeric type
			// throws InvalidCastException; check IsReadingEventTimingKeyNull first when the column
			// may be empty.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0) ;} 
			set { _c1DataRow.SetFieldValue(0, value) ;}
		}
		
		public bool IsReadingEventTimingKeyNull() {
			return _c1DataRow.IsFieldValueNull(0) ;}
		
		public void SetReadingEventTimingKeyNull() {
			_c1DataRow.SetFieldValueNull(0) ;}
				
		public static string FieldNameReadingEventTimingKey { get { return "ReadingEventTimingKey" ; } }
		
		public string ReadingTimingDesc { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(1) ;} 
			set { _c1DataRow.SetFieldValue(1, value) ;}
		}
		
		public bool IsReadingTimingDescNull() {
			return _c1DataRow.IsFieldValueNull(1) ;}
		
		public void SetReadingTimingDescNull() {
			_c1DataRow.SetFieldValueNull(1) ;}
				
		public static string FieldNameReadingTimingDesc { get { return "ReadingTimingDesc" ; } }
		
		public string Timing_Info { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(2) ;} 
			set { _c1DataRow.SetFieldValue(2, value) ;}
		}
		
		public bool IsTiming_InfoNull() {
			return _c1DataRow.IsFieldValueNull(2) ;}
		
		public void SetTiming_InfoNull() {
			_c1DataRow.SetFieldValueNull(2) ;}
				
		/// <summary>
		/// This returns the spaced column name "Timing Info", which the property spells
		/// Timing_Info; code that addresses the column by name must use this string.
		/// </summary>
		public static string FieldNameTiming_Info { get { return "Timing Info" ; } }
		

		public ReadingEventTimingRow GetReadingEventTimingRow() {
			// This relation name differs from the one ReadEvent_ReadingTypeRow follows to the same
			// parent type, so each class must carry its own relation string.
			C1.Data.C1DataRow relative = _c1DataRow.GetParentRow("ReadingEventTiming - ReadEvent_Timing_Info") ;
			if( relative == null ) return null ;

			// A new wrapper over the parent row is returned on every call, so repeated calls give
			// distinct objects over one row.
			return new ReadingEventTimingRow(relative) ;
		}
		
	}
}
