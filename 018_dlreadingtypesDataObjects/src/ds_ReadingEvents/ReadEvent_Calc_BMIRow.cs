/*
 * Wraps one C1DataRow of the ds_ReadingEvents rowset ReadEvent_Calc_BMI and exposes its four
 * columns as typed properties. Callers get a wrapper through Obj, which rejects rows from any
 * other rowset. They then read or write columns by fixed position 0 to 3. Each column also has a
 * null test, a null setter and a static column-name string. The wrapper keeps no data of its own,
 * so every read and write goes straight to the wrapped row.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingEvents {
	
	/// <summary>
	/// Provides a strong-typed row instance for rowset 'ReadEvent_Calc_BMI'.
	/// </summary>
	public class ReadEvent_Calc_BMIRow {
		/// <summary>
		/// This is the only state, and it is the same object handed out by Row, so edits made
		/// through Row or through these properties land in one row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow ;

		internal ReadEvent_Calc_BMIRow(C1.Data.C1DataRow dataRow) {
			_c1DataRow = dataRow ;
		}

		/// <summary>
		/// Gets the ReadEvent_Calc_BMIRow instance in accordance
		/// with the given C1DataRow instance. If the instance does not
		/// corresponding to an ReadEvent_Calc_BMIRow instance, returns null.
		/// </summary>
		public static ReadEvent_Calc_BMIRow Obj(C1.Data.C1DataRow dataRow) {
			// Both tests must pass. A null row, or a row from another rowset, yields null instead
			// of an exception, so callers must test the result before use.
			if( dataRow == null || !dataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_Calc_BMI") )
				return null ;
			// Each call builds a fresh wrapper, so two calls on one row give distinct objects over
			// the same underlying row.
			return new ReadEvent_Calc_BMIRow(dataRow) ;
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow ; } }

		public static string TableViewName { get { return "ReadEvent_Calc_BMI" ; } }
		
		public int TestGroupSubjectKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0) ;} 
			set { _c1DataRow.SetFieldValue(0, value) ;}
		}
		
		public bool IsTestGroupSubjectKeyNull() {
			return _c1DataRow.IsFieldValueNull(0) ;}
		
		public void SetTestGroupSubjectKeyNull() {
			_c1DataRow.SetFieldValueNull(0) ;}
				
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey" ; } }
		
		public string AthleteName { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(1) ;} 
			set { _c1DataRow.SetFieldValue(1, value) ;}
		}
		
		public bool IsAthleteNameNull() {
			return _c1DataRow.IsFieldValueNull(1) ;}
		
		public void SetAthleteNameNull() {
			_c1DataRow.SetFieldValueNull(1) ;}
				
		public static string FieldNameAthleteName { get { return "AthleteName" ; } }
		
		public System.DateTime ReadingEventDate { 
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(2) ;} 
			set { _c1DataRow.SetFieldValue(2, value) ;}
		}
		
		public bool IsReadingEventDateNull() {
			return _c1DataRow.IsFieldValueNull(2) ;}
		
		public void SetReadingEventDateNull() {
			_c1DataRow.SetFieldValueNull(2) ;}
				
		public static string FieldNameReadingEventDate { get { return "ReadingEventDate" ; } }
		
		public float BMI { 
			// The unboxing cast succeeds only when the stored object is a boxed float; a boxed
			// double, for example, throws InvalidCastException.
			get { return (float)_c1DataRow.GetFieldValueNotNull(3) ;} 
			set { _c1DataRow.SetFieldValue(3, value) ;}
		}
		
		public bool IsBMINull() {
			return _c1DataRow.IsFieldValueNull(3) ;}
		
		public void SetBMINull() {
			_c1DataRow.SetFieldValueNull(3) ;}
				
		public static string FieldNameBMI { get { return "BMI" ; } }
		

	}
}
