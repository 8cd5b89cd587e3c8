/*
 * Wraps one C1DataRow of the ds_ReadingEvents rowset ReadEvent_Calc_Bodyfat and exposes athlete
 * name, event date and body-fat value at positions 0, 1 and 2. Obj is the checked entry point,
 * while the internal constructor wraps any row unchecked. AthleteName sits at 0 here but at 1 in
 * the BMI rowset, so indices cannot be copied between these classes.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingEvents {
	
	/// <summary>
	/// Provides a strong-typed row instance for rowset 'ReadEvent_Calc_Bodyfat'.
	/// </summary>
	public class ReadEvent_Calc_BodyfatRow {
		private C1.Data.C1DataRow _c1DataRow ;

		/// <summary>
		/// Does no rowset check; only code in the same assembly can call it, and it relies on the
		/// caller to pass a ReadEvent_Calc_Bodyfat row.
		/// </summary>
		internal ReadEvent_Calc_BodyfatRow(C1.Data.C1DataRow dataRow) {
			_c1DataRow = dataRow ;
		}

		/// <summary>
		/// Gets the ReadEvent_Calc_BodyfatRow instance in accordance
		/// with the given C1DataRow instance. If the instance does not
		/// corresponding to an ReadEvent_Calc_BodyfatRow instance, returns null.
		/// </summary>
		public static ReadEvent_Calc_BodyfatRow Obj(C1.Data.C1DataRow dataRow) {
			if( dataRow == null || !dataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_Calc_Bodyfat") )
				return null ;
			return new ReadEvent_Calc_BodyfatRow(dataRow) ;
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow ; } }

		public static string TableViewName { get { return "ReadEvent_Calc_Bodyfat" ; } }
		
		public string AthleteName { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(0) ;} 
			set { _c1DataRow.SetFieldValue(0, value) ;}
		}
		
		public bool IsAthleteNameNull() {
			return _c1DataRow.IsFieldValueNull(0) ;}
		
		public void SetAthleteNameNull() {
			_c1DataRow.SetFieldValueNull(0) ;}
				
		public static string FieldNameAthleteName { get { return "AthleteName" ; } }
		
		public System.DateTime ReadingEventDate { 
			// The getter makes no null test of its own; call IsReadingEventDateNull first when the
			// column may be empty.
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(1) ;} 
			set { _c1DataRow.SetFieldValue(1, value) ;}
		}
		
		public bool IsReadingEventDateNull() {
			return _c1DataRow.IsFieldValueNull(1) ;}
		
		public void SetReadingEventDateNull() {
			_c1DataRow.SetFieldValueNull(1) ;}
				
		public static string FieldNameReadingEventDate { get { return "ReadingEventDate" ; } }
		
		public float Bodyfat { 
			get { return (float)_c1DataRow.GetFieldValueNotNull(2) ;} 
			set { _c1DataRow.SetFieldValue(2, value) ;}
		}
		
		public bool IsBodyfatNull() {
			return _c1DataRow.IsFieldValueNull(2) ;}
		
		public void SetBodyfatNull() {
			_c1DataRow.SetFieldValueNull(2) ;}
				
		public static string FieldNameBodyfat { get { return "Bodyfat" ; } }
		

	}
}
