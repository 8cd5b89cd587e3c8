/*
 * Wraps untyped C1DataRow objects from the ds_research_Diet_calories data set in three typed
 * classes, one per table view: an athlete row and two child rows, one for meal calories and one
 * for activity calories. Each class holds a single row reference and maps named properties to
 * fixed field ordinals, with an Is...Null and Set...Null pair and a static column-name property
 * for every field. Obj is the checked way in: it wraps a row only after confirming that the row
 * comes from the named data set and table. The athlete class reaches its children through named
 * relations, and each child class reaches back to its athlete through the same relation name.
 */
using System;
using System.Data;
using C1.Data;
namespace caltero.DataObjects.ds_research_Diet_calories
{
	/// <summary>
	/// Typed view of one Research_Ath_info row. It keeps no field values of its own, so every read
	/// and write goes to the wrapped C1DataRow, and any other wrapper of the same row sees the
	/// change.
	/// </summary>
	public class Research_Ath_infoRow
    {
        /// <summary>
        /// The wrapped row is set once in the constructor and never replaced, so a wrapper always
        /// refers to the same row for its whole life.
        /// </summary>
        C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Code outside the assembly cannot call this constructor and must use Obj, which checks
		/// the table first. Code in this assembly calls it directly for rows it got from a
		/// relation.
		/// </summary>
		internal Research_Ath_infoRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }
	
		///<summary>
		/// Creates and returns a new Research_Ath_infoRow from the <see cref="C1.Data.C1DataRow">C1DataRow</see>.
		/// If no row passed in, or the row is not from this ds_research_Diet_calories DataSet, null will be returned.
		/// </summary>
		public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row)
		{
			// The null test short-circuits before CheckFullRowsetName is called. That call rejects
			// a row from another data set or table, so passing a Research_data_MealTotalCalories
			// row here returns null instead of a wrapper whose ordinals would read the wrong
			// fields.
			if ( row== null || !row.CheckFullRowsetName("ds_research_Diet_calories", "Research_Ath_info"))
			    return null;
			// Each call builds a new wrapper, so two results for the same row are different
			// objects. To compare them, compare their Row values.
			return new Research_Ath_infoRow(row);
		}
		
		/// <summary>
        /// Returns underlying C1DataRow associated with this Research_Ath_info.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get{return _c1DataRow;}
        }
        
        // Name of the table
        public static string TableViewName { get {return "Research_Ath_info";}}


	   /// <summary>
	   /// Ordinals are positional: in this view AthleteKey is field 0 and AthleteName is field 1.
	   /// Every accessor below hard-codes its index, so a change to the view's column order must be
	   /// matched here.
	   /// </summary>
	   public System.Int32 AthleteKey
        {
            // The getter casts the returned value straight to Int32 and does no null test itself,
            // so call IsAthleteKeyNull first whenever the field may be null.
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
        
        /// <summary>
        /// Gives the column name as stored in the view, for code that addresses the field by name
        /// instead of by ordinal.
        /// </summary>
        public static string FieldNameAthleteKey {get {return "AthleteKey";}}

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


        /// <summary>
        /// Looks up child rows by the same string that
        /// RelationNameResearch_Ath_info___Research_data_MealTotalCalories returns, so the two
        /// strings must stay identical. An athlete with no meal rows gives an empty array, not
        /// null. For example, three child rows give an array of three wrappers, in the order
        /// GetChildRows returned them.
        /// </summary>
        public Research_data_MealTotalCaloriesRow[] GetResearch_data_MealTotalCaloriesRows()
        {
        	C1.Data.C1DataRow[] rows=_c1DataRow.GetChildRows("Research_Ath_info - Research_data_MealTotalCalories");
			int n=rows.Length;
			Research_data_MealTotalCaloriesRow[] DataRows=new Research_data_MealTotalCaloriesRow[n];
			for(int i=0;i<n;i++)
			{
				// Wraps through the internal constructor, so the CheckFullRowsetName test in Obj
				// is skipped for rows reached through this relation.
				DataRows[i]=new Research_data_MealTotalCaloriesRow(rows[i]);
			}
			return DataRows;
        }
        public static string RelationNameResearch_Ath_info___Research_data_MealTotalCalories{get {return "Research_Ath_info - Research_data_MealTotalCalories";}}

        /// <summary>
        /// Follows the same pattern as the meal lookup but uses the activity relation. The string
        /// must match the one RelationNameResearch_Ath_info___Research_data_ActivityCalories
        /// returns.
        /// </summary>
        public Research_data_ActivityCaloriesRow[] GetResearch_data_ActivityCaloriesRows()
        {
        	C1.Data.C1DataRow[] rows=_c1DataRow.GetChildRows("Research_Ath_info - Research_data_ActivityCalories");
			int n=rows.Length;
			Research_data_ActivityCaloriesRow[] DataRows=new Research_data_ActivityCaloriesRow[n];
			for(int i=0;i<n;i++)
			{
				DataRows[i]=new Research_data_ActivityCaloriesRow(rows[i]);
			}
			return DataRows;
        }
        public static string RelationNameResearch_Ath_info___Research_data_ActivityCalories{get {return "Research_Ath_info - Research_data_ActivityCalories";}}

    }

	/// <summary>
	/// Typed view of one meal row, the child side of the meal relation. It holds an athlete key, a
	/// meal event key, three dates and a calorie total.
	/// </summary>
	public class Research_data_MealTotalCaloriesRow
    {
        C1.Data.C1DataRow _c1DataRow;
		
		internal Research_data_MealTotalCaloriesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }
	
		///<summary>
		/// Creates and returns a new Research_data_MealTotalCaloriesRow from the <see cref="C1.Data.C1DataRow">C1DataRow</see>.
		/// If no row passed in, or the row is not from this ds_research_Diet_calories DataSet, null will be returned.
		/// </summary>
		public static Research_data_MealTotalCaloriesRow Obj(C1.Data.C1DataRow row)
		{
			if ( row== null || !row.CheckFullRowsetName("ds_research_Diet_calories", "Research_data_MealTotalCalories"))
			    return null;
			return new Research_data_MealTotalCaloriesRow(row);
		}
		
		/// <summary>
        /// Returns underlying C1DataRow associated with this Research_data_MealTotalCalories.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get{return _c1DataRow;}
        }
        
        // Name of the table
        public static string TableViewName { get {return "Research_data_MealTotalCalories";}}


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
	   /// MealEventKey is ordinal 1 here. The same field name can sit at different ordinals in
	   /// different classes: AthleteName is 2 here but 1 in Research_Ath_infoRow, so an index
	   /// cannot be copied from one class to another.
	   /// </summary>
	   public System.Int32 MealEventKey
        {
            get{	return(System.Int32)_c1DataRow.GetFieldValueNotNull(1);}
            set{_c1DataRow.SetFieldValue(1,value);}
        }
        public bool IsMealEventKeyNull()
        {
        	return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetMealEventKeyNull()
        {
        	_c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameMealEventKey {get {return "MealEventKey";}}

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

	   public System.DateTime EventDate
        {
            get{	return(System.DateTime)_c1DataRow.GetFieldValueNotNull(3);}
            set{_c1DataRow.SetFieldValue(3,value);}
        }
        public bool IsEventDateNull()
        {
        	return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetEventDateNull()
        {
        	_c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameEventDate {get {return "EventDate";}}

	   /// <summary>
	   /// The total is read and written as Double at ordinal 4.
	   /// </summary>
	   public System.Double Total_Calories
        {
            get{	return(System.Double)_c1DataRow.GetFieldValueNotNull(4);}
            set{_c1DataRow.SetFieldValue(4,value);}
        }
        public bool IsTotal_CaloriesNull()
        {
        	return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetTotal_CaloriesNull()
        {
        	_c1DataRow.SetFieldValueNull(4);
        }
        
        /// <summary>
        /// A column name can differ from its property name. Total_Calories maps to the column
        /// "Total Calories", with a space, so name-based lookups must use these FieldName
        /// properties, not the C# property names.
        /// </summary>
        public static string FieldNameTotal_Calories {get {return "Total Calories";}}

	   public System.DateTime Date_From
        {
            get{	return(System.DateTime)_c1DataRow.GetFieldValueNotNull(5);}
            set{_c1DataRow.SetFieldValue(5,value);}
        }
        public bool IsDate_FromNull()
        {
        	return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetDate_FromNull()
        {
        	_c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameDate_From {get {return "Date From";}}

	   public System.DateTime Date_To
        {
            get{	return(System.DateTime)_c1DataRow.GetFieldValueNotNull(6);}
            set{_c1DataRow.SetFieldValue(6,value);}
        }
        public bool IsDate_ToNull()
        {
        	return _c1DataRow.IsFieldValueNull(6);
        }
        public void SetDate_ToNull()
        {
        	_c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameDate_To {get {return "Date To";}}


        /// <summary>
        /// Follows the meal relation up to the athlete. When GetParentRow finds no parent this
        /// returns null, so callers must test the result before using it.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
        	C1.Data.C1DataRow row=_c1DataRow.GetParentRow("Research_Ath_info - Research_data_MealTotalCalories");
			return row==null?null:new Research_Ath_infoRow(row);
        }

    }

	/// <summary>
	/// Typed view of one activity row, the child side of the activity relation. Its field order
	/// differs from the meal row: EventDate is at 1 and AthleteName at 2.
	/// </summary>
	public class Research_data_ActivityCaloriesRow
    {
        C1.Data.C1DataRow _c1DataRow;
		
		internal Research_data_ActivityCaloriesRow(C1.Data.C1DataRow row)
        {
            _c1DataRow = row;
        }
	
		///<summary>
		/// Creates and returns a new Research_data_ActivityCaloriesRow from the <see cref="C1.Data.C1DataRow">C1DataRow</see>.
		/// If no row passed in, or the row is not from this ds_research_Diet_calories DataSet, null will be returned.
		/// </summary>
		public static Research_data_ActivityCaloriesRow Obj(C1.Data.C1DataRow row)
		{
			if ( row== null || !row.CheckFullRowsetName("ds_research_Diet_calories", "Research_data_ActivityCalories"))
			    return null;
			return new Research_data_ActivityCaloriesRow(row);
		}
		
		/// <summary>
        /// Returns underlying C1DataRow associated with this Research_data_ActivityCalories.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get{return _c1DataRow;}
        }
        
        // Name of the table
        public static string TableViewName { get {return "Research_data_ActivityCalories";}}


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

	   public System.DateTime EventDate
        {
            get{	return(System.DateTime)_c1DataRow.GetFieldValueNotNull(1);}
            set{_c1DataRow.SetFieldValue(1,value);}
        }
        public bool IsEventDateNull()
        {
        	return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetEventDateNull()
        {
        	_c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameEventDate {get {return "EventDate";}}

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

	   /// <summary>
	   /// The calorie value here is a Double at field 3, while the meal row keeps its total at
	   /// field 4.
	   /// </summary>
	   public System.Double Calories
        {
            get{	return(System.Double)_c1DataRow.GetFieldValueNotNull(3);}
            set{_c1DataRow.SetFieldValue(3,value);}
        }
        public bool IsCaloriesNull()
        {
        	return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetCaloriesNull()
        {
        	_c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameCalories {get {return "Calories";}}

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
        
        /// <summary>
        /// The column name "Date From" is the same as in the meal row, but here it sits at ordinal
        /// 4 instead of 5.
        /// </summary>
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


        /// <summary>
        /// Uses the activity relation name. A missing parent gives null, never a wrapper around a
        /// null row.
        /// </summary>
        public Research_Ath_infoRow GetResearch_Ath_infoRow()
        {
        	C1.Data.C1DataRow row=_c1DataRow.GetParentRow("Research_Ath_info - Research_data_ActivityCalories");
			return row==null?null:new Research_Ath_infoRow(row);
        }

    }
}
