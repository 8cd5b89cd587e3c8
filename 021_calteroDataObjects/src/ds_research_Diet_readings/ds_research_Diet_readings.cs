/*
 * Wraps C1DataRow objects from the ds_research_Diet_readings data set in two typed classes: one
 * for diet stage readings and one for averaged actual readings. Each class holds a single row
 * reference and reads and writes its fields by fixed ordinal, with paired Is...Null and Set...Null
 * methods and static properties that give the stored column names. Obj accepts a row only when
 * CheckFullRowsetName confirms both the data set name and the table name; otherwise it returns
 * null. Both classes reach the owning athlete through GetParentRow, using a relation name that
 * begins with Research_Ath_info, and wrap the result in Research_Ath_infoRow.
 */
using System;
using System.Data;
using C1.Data;
namespace caltero.DataObjects.ds_research_Diet_readings
{
	/// <summary>
	/// Typed view of one Research_Data_DietReadings row, with eleven fields at ordinals 0 to 10.
	/// Unlike the other views, its first field is ReadingTypeUOMKey, and AthleteKey sits at 6.
	/// </summary>
	public class Research_Data_DietReadingsRow
    {
        /// <summary>
        /// This is the only state the class holds. Setters change the wrapped row itself, not a
        /// copy kept here.
        /// </summary>
        C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Internal, so code outside the assembly must go through Obj and its table check.
		/// </summary>
		internal Research_Data_DietReadingsRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }
	
		///<summary>
		/// Creates and returns a new Research_Data_DietReadingsRow from the <see cref="C1.Data.C1DataRow">C1DataRow</see>.
		/// If no row passed in, or the row is not from this ds_research_Diet_readings DataSet, null will be returned.
		/// </summary>
		public static Research_Data_DietReadingsRow Obj(C1.Data.C1DataRow row)
		{
			// Both the data set and the table name are checked, so a Research_data_dietactualread
			// row from this same data set is rejected and gives null.
			if ( row== null || !row.CheckFullRowsetName("ds_research_Diet_readings", "Research_Data_DietReadings"))
			    return null;
			return new Research_Data_DietReadingsRow(row);
		}
		
		/// <summary>
        /// Returns underlying C1DataRow associated with this Research_Data_DietReadings.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            // Exposes the wrapped row for code that needs the untyped C1DataRow, for example to
            // pass it back to Obj or to library methods.
            get{return _c1DataRow;}
        }
        
        // Name of the table
        public static string TableViewName { get {return "Research_Data_DietReadings";}}


	   /// <summary>
	   /// ReadingTypeUOMKey is ordinal 0 here but 1 in Research_data_dietactualreadRow, because
	   /// each class keeps its own index map.
	   /// </summary>
	   public System.Int32 ReadingTypeUOMKey
        {
            get{	return(System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
            set{_c1DataRow.SetFieldValue(0,value);}
        }
        public bool IsReadingTypeUOMKeyNull()
        {
        	return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetReadingTypeUOMKeyNull()
        {
        	_c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameReadingTypeUOMKey {get {return "ReadingTypeUOMKey";}}

	   /// <summary>
	   /// Like every getter here, this casts the returned value without a null test, so check
	   /// IsAthleteNameNull first when the field may be empty.
	   /// </summary>
	   public System.String AthleteName
        {
            get{	return(System.String)_c1DataRow.GetFieldValueNotNull(1);}
            set{_c1DataRow.SetFieldValue(1,value);}
        }
        public bool IsAthleteNameNull()
        {
        	return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetAthleteNameNull()
        {
        	_c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameAthleteName {get {return "AthleteName";}}

	   public System.String DietDesc
        {
            get{	return(System.String)_c1DataRow.GetFieldValueNotNull(2);}
            set{_c1DataRow.SetFieldValue(2,value);}
        }
        public bool IsDietDescNull()
        {
        	return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetDietDescNull()
        {
        	_c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameDietDesc {get {return "DietDesc";}}

	   public System.String StageDesc
        {
            get{	return(System.String)_c1DataRow.GetFieldValueNotNull(3);}
            set{_c1DataRow.SetFieldValue(3,value);}
        }
        public bool IsStageDescNull()
        {
        	return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetStageDescNull()
        {
        	_c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameStageDesc {get {return "StageDesc";}}

	   public System.String ReadingTypeDesc
        {
            get{	return(System.String)_c1DataRow.GetFieldValueNotNull(4);}
            set{_c1DataRow.SetFieldValue(4,value);}
        }
        public bool IsReadingTypeDescNull()
        {
        	return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetReadingTypeDescNull()
        {
        	_c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameReadingTypeDesc {get {return "ReadingTypeDesc";}}

	   public System.String UOMDesc
        {
            get{	return(System.String)_c1DataRow.GetFieldValueNotNull(5);}
            set{_c1DataRow.SetFieldValue(5,value);}
        }
        public bool IsUOMDescNull()
        {
        	return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetUOMDescNull()
        {
        	_c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameUOMDesc {get {return "UOMDesc";}}

	   /// <summary>
	   /// AthleteKey sits at ordinal 6 here rather than 0 as in the other views, so code that reads
	   /// the key by index must use the ordinal for the class it holds.
	   /// </summary>
	   public System.Int32 AthleteKey
        {
            get{	return(System.Int32)_c1DataRow.GetFieldValueNotNull(6);}
            set{_c1DataRow.SetFieldValue(6,value);}
        }
        public bool IsAthleteKeyNull()
        {
        	return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetAthleteKeyNull()
        {
        	_c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameAthleteKey {get {return "AthleteKey";}}

	   /// <summary>
	   /// Field 7 is a separate key from ReadingTypeUOMKey at field 0; the two are stored and read
	   /// independently.
	   /// </summary>
	   public System.Int32 AthleteDietReadingTypeKey
        {
            get{	return(System.Int32)_c1DataRow.GetFieldValueNotNull(7);}
            set{_c1DataRow.SetFieldValue(7,value);}
        }
        public bool IsAthleteDietReadingTypeKeyNull()
        {
        	return _c1DataRow.IsFieldValueNull(7);
        }
        public void SetAthleteDietReadingTypeKeyNull()
        {
        	_c1DataRow.SetFieldValueNull(7);
        }
        
        public static string FieldNameAthleteDietReadingTypeKey {get {return "AthleteDietReadingTypeKey";}}

	   /// <summary>
	   /// The column name is "Start Date", with a space. FieldNameStart_Date returns that name,
	   /// while the property uses an underscore.
	   /// </summary>
	   public System.DateTime Start_Date
        {
            get{	return(System.DateTime)_c1DataRow.GetFieldValueNotNull(8);}
            set{_c1DataRow.SetFieldValue(8,value);}
        }
        public bool IsStart_DateNull()
        {
        	return _c1DataRow.IsFieldValueNull(8);
        }
        public void SetStart_DateNull()
        {
        	_c1DataRow.SetFieldValueNull(8);
        }
        
        public static string FieldNameStart_Date {get {return "Start Date";}}

	   /// <summary>
	   /// End_Date is field 9; the view has one start and one end date, not the Date From and Date
	   /// To pair used by the other views.
	   /// </summary>
	   public System.DateTime End_Date
        {
            get{	return(System.DateTime)_c1DataRow.GetFieldValueNotNull(9);}
            set{_c1DataRow.SetFieldValue(9,value);}
        }
        public bool IsEnd_DateNull()
        {
        	return _c1DataRow.IsFieldValueNull(9);
        }
        public void SetEnd_DateNull()
        {
        	_c1DataRow.SetFieldValueNull(9);
        }
        
        public static string FieldNameEnd_Date {get {return "End Date";}}

	   /// <summary>
	   /// The type is Single, not Double, so assigning a Double needs an explicit cast, and the
	   /// getter's cast is to Single.
	   /// </summary>
	   public System.Single DietStageReading
        {
            get{	return(System.Single)_c1DataRow.GetFieldValueNotNull(10);}
            set{_c1DataRow.SetFieldValue(10,value);}
        }
        public bool IsDietStageReadingNull()
        {
        	return _c1DataRow.IsFieldValueNull(10);
        }
        public void SetDietStageReadingNull()
        {
        	_c1DataRow.SetFieldValueNull(10);
        }
        
        public static string FieldNameDietStageReading {get {return "DietStageReading";}}


        /// <summary>
        /// Relation name Research_Ath_info - Research_Data_DietReadings. Returns null when the row
        /// has no parent, so callers must test the result.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
        	C1.Data.C1DataRow row=_c1DataRow.GetParentRow("Research_Ath_info - Research_Data_DietReadings");
			return row==null?null:new Research_Ath_infoRow(row);
        }

    }

	/// <summary>
	/// Typed view of one Research_data_dietactualread row, with nine fields at ordinals 0 to 8
	/// ending in avg_reading. AthleteKey is first, as in the calorie views.
	/// </summary>
	public class Research_data_dietactualreadRow
    {
        C1.Data.C1DataRow _c1DataRow;
		
		internal Research_data_dietactualreadRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }
	
		///<summary>
		/// Creates and returns a new Research_data_dietactualreadRow from the <see cref="C1.Data.C1DataRow">C1DataRow</see>.
		/// If no row passed in, or the row is not from this ds_research_Diet_readings DataSet, null will be returned.
		/// </summary>
		public static Research_data_dietactualreadRow Obj(C1.Data.C1DataRow row)
		{
			// The same data set and table check as in the other Obj methods; a
			// Research_Data_DietReadings row gives null here.
			if ( row== null || !row.CheckFullRowsetName("ds_research_Diet_readings", "Research_data_dietactualread"))
			    return null;
			return new Research_data_dietactualreadRow(row);
		}
		
		/// <summary>
        /// Returns underlying C1DataRow associated with this Research_data_dietactualread.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get{return _c1DataRow;}
        }
        
        // Name of the table
        public static string TableViewName { get {return "Research_data_dietactualread";}}


	   /// <summary>
	   /// AthleteKey is at ordinal 0 here, unlike Research_Data_DietReadingsRow, where it is at 6.
	   /// </summary>
	   public System.Int32 AthleteKey
        {
            get{	return(System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
            set{_c1DataRow.SetFieldValue(0,value);}
        }
        public bool IsAthleteKeyNull()
        {
        	return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetAthleteKeyNull()
        {
        	_c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameAthleteKey {get {return "AthleteKey";}}

	   /// <summary>
	   /// ReadingTypeUOMKey is ordinal 1 in this class.
	   /// </summary>
	   public System.Int32 ReadingTypeUOMKey
        {
            get{	return(System.Int32)_c1DataRow.GetFieldValueNotNull(1);}
            set{_c1DataRow.SetFieldValue(1,value);}
        }
        public bool IsReadingTypeUOMKeyNull()
        {
        	return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetReadingTypeUOMKeyNull()
        {
        	_c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameReadingTypeUOMKey {get {return "ReadingTypeUOMKey";}}

	   public System.String AthleteName
        {
            get{	return(System.String)_c1DataRow.GetFieldValueNotNull(2);}
            set{_c1DataRow.SetFieldValue(2,value);}
        }
        public bool IsAthleteNameNull()
        {
        	return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetAthleteNameNull()
        {
        	_c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameAthleteName {get {return "AthleteName";}}

	   public System.String ReadingPlanName
        {
            get{	return(System.String)_c1DataRow.GetFieldValueNotNull(3);}
            set{_c1DataRow.SetFieldValue(3,value);}
        }
        public bool IsReadingPlanNameNull()
        {
        	return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetReadingPlanNameNull()
        {
        	_c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameReadingPlanName {get {return "ReadingPlanName";}}

	   /// <summary>
	   /// The "Date From" and "Date To" columns are at ordinals 4 and 5, the same positions they
	   /// hold in the activity calorie view.
	   /// </summary>
	   public System.DateTime Date_From
        {
            get{	return(System.DateTime)_c1DataRow.GetFieldValueNotNull(4);}
            set{_c1DataRow.SetFieldValue(4,value);}
        }
        public bool IsDate_FromNull()
        {
        	return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetDate_FromNull()
        {
        	_c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameDate_From {get {return "Date From";}}

	   public System.DateTime Date_To
        {
            get{	return(System.DateTime)_c1DataRow.GetFieldValueNotNull(5);}
            set{_c1DataRow.SetFieldValue(5,value);}
        }
        public bool IsDate_ToNull()
        {
        	return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetDate_ToNull()
        {
        	_c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameDate_To {get {return "Date To";}}

	   public System.String ReadingTypeDesc
        {
            get{	return(System.String)_c1DataRow.GetFieldValueNotNull(6);}
            set{_c1DataRow.SetFieldValue(6,value);}
        }
        public bool IsReadingTypeDescNull()
        {
        	return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetReadingTypeDescNull()
        {
        	_c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameReadingTypeDesc {get {return "ReadingTypeDesc";}}

	   /// <summary>
	   /// ReadingEventKey is field 7, after the descriptive text at field 6; the key fields are not
	   /// grouped together.
	   /// </summary>
	   public System.Int32 ReadingEventKey
        {
            get{	return(System.Int32)_c1DataRow.GetFieldValueNotNull(7);}
            set{_c1DataRow.SetFieldValue(7,value);}
        }
        public bool IsReadingEventKeyNull()
        {
        	return _c1DataRow.IsFieldValueNull(7);
        }
        public void SetReadingEventKeyNull()
        {
        	_c1DataRow.SetFieldValueNull(7);
        }
        
        public static string FieldNameReadingEventKey {get {return "ReadingEventKey";}}

	   /// <summary>
	   /// avg_reading is Decimal, unlike the Double and Single readings in the other views, so a
	   /// value taken from those views must be converted before it is stored here.
	   /// </summary>
	   public System.Decimal avg_reading
        {
            get{	return(System.Decimal)_c1DataRow.GetFieldValueNotNull(8);}
            set{_c1DataRow.SetFieldValue(8,value);}
        }
        public bool Isavg_readingNull()
        {
        	return _c1DataRow.IsFieldValueNull(8);
        }
        public void Setavg_readingNull()
        {
        	_c1DataRow.SetFieldValueNull(8);
        }
        
        /// <summary>
        /// Here the column name matches the property name exactly, lower case and underscore
        /// included.
        /// </summary>
        public static string FieldNameavg_reading {get {return "avg_reading";}}


        /// <summary>
        /// Relation name Research_Ath_info - Research_data_dietactualread. A missing parent gives
        /// null rather than a wrapper.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
        	C1.Data.C1DataRow row=_c1DataRow.GetParentRow("Research_Ath_info - Research_data_dietactualread");
			return row==null?null:new Research_Ath_infoRow(row);
        }

    }
}
