/*
 * Gives typed access to rows of the ds_activityplans dataset. Each class wraps one C1DataRow of a
 * single table and maps its columns by fixed index to typed properties, with null-test and
 * null-set methods. Rows link through named relations: a plan returns its timing rows, and a
 * timing row returns its plan plus its ActivityPlanActivities and ActivPlan_Hrs_SumDuration rows.
 * An activity row returns its timing row and three kinds of child rows. Wrappers come from Obj,
 * which checks dataset and table, or from the navigation methods, which do not.
 */
namespace lanlanex.DataObjects.ds_activityplans {

	/*===============================================================================================================
	'  Table:  ActivityPlans
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	ActivityPlanKey ( System.Int32 )
	'	ActivityPlanTitle ( System.String )
	'	ActiveFlag ( System.Boolean )
	'	Notes ( System.String )
	'	WeekFrequencyKey ( System.Int32 )
	'=============================================================================================================*/
	
	public class ActivityPlansRow
	{
		/// <summary>
		/// This row is the only state, and every accessor below reads and writes it. Edits made
		/// through one wrapper are visible through any other wrapper over the same row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal ActivityPlansRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			// Stores the row unchecked. Outside this assembly Obj is the entry point, while the
			// navigation methods in this file also call constructors like this one directly.
			_c1DataRow = c1DataRow;
		}

		public static ActivityPlansRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // A null row, or one whose full rowset name is not ds_activityplans / ActivityPlans,
            // gives null instead of an exception.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activityplans" , "ActivityPlans" ) ) ? null : new ActivityPlansRow (c1DataRow);
		} 

		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "ActivityPlans" ; } }

		// ActivityPlanKey

		public System.Int32 ActivityPlanKey 
		{ 
			// Column indexes follow the header order, from 0 for ActivityPlanKey through 4 for
			// WeekFrequencyKey. The result is unboxed straight to Int32, so test
			// IsActivityPlanKeyNull first on a row whose key may still be null.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		public bool IsActivityPlanKeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetActivityPlanKeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		public static string FieldNameActivityPlanKey {get {  return "ActivityPlanKey" ; } }
		
		// ActivityPlanTitle

		public System.String ActivityPlanTitle 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
            set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsActivityPlanTitleNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetActivityPlanTitleNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameActivityPlanTitle {get {  return "ActivityPlanTitle" ; } }
		
		// ActiveFlag

		public System.Boolean ActiveFlag 
		{ 
			// ActiveFlag sits at index 2 here, but at index 1 in ds_activities.ActivityEnergy, 3
			// in ActivityPlanTiming and 2 in ActivityPlanActivities. Each class hard-codes its own
			// table's position, so accessors cannot be copied between classes unchanged.
			get {  return ( System.Boolean ) _c1DataRow.GetFieldValueNotNull( 2 ) ; } 
            set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsActiveFlagNull ()  {  return _c1DataRow.IsFieldValueNull(2) ; } 
		public void SetActiveFlagNull ()  {  _c1DataRow.SetFieldValueNull(2) ; } 
		public static string FieldNameActiveFlag {get {  return "ActiveFlag" ; } }
		
		// Notes

		public System.String Notes 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 3 ) ; } 
            set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsNotesNull ()  {  return _c1DataRow.IsFieldValueNull(3) ; } 
		public void SetNotesNull ()  {  _c1DataRow.SetFieldValueNull(3) ; } 
		public static string FieldNameNotes {get {  return "Notes" ; } }
		
		// WeekFrequencyKey

		public System.Int32 WeekFrequencyKey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 4 ) ; } 
			set {  _c1DataRow.SetFieldValue( 4 , value ) ; } 
		}

		public bool IsWeekFrequencyKeyNull ()  {  return _c1DataRow.IsFieldValueNull(4) ; } 
		public void SetWeekFrequencyKeyNull ()  {  _c1DataRow.SetFieldValueNull(4) ; } 
		public static string FieldNameWeekFrequencyKey {get {  return "WeekFrequencyKey" ; } }
		
		// ActivityPlanTimingRow[] ActivityPlanTimingRows {get;}

		public ActivityPlanTimingRow[] GetActivityPlanTimingRows ()
		{
			// Fetches children through the named relation. The name must equal
			// RelationNameActivityPlans___ActivityPlanTiming and the dataset's relation name
			// character for character.
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows ( "ActivityPlans - ActivityPlanTiming" ) ;
			// If GetChildRows returns an empty array, the loop is skipped and an empty array comes
			// back. For example, 0 children gives new ActivityPlanTimingRow[0].
			int numItems = c1DataRows.Length ;
			ActivityPlanTimingRow[] returnArray = new ActivityPlanTimingRow [ numItems ] ;
			for ( int count = 0 ; count < numItems ; count ++ )
			{
				// Each child is wrapped with the internal constructor, which skips Obj's rowset
				// check. The array keeps the order GetChildRows returned, and each wrapper holds
				// the child row itself.
				returnArray [ count ] = new ActivityPlanTimingRow ( c1DataRows [ count ] ) ;
			}
			return returnArray;
		}
		

		/// <summary>
		/// The three underscores in the property name stand for the " - " between the two table
		/// names in the relation string.
		/// </summary>
		public static string RelationNameActivityPlans___ActivityPlanTiming {get {  return "ActivityPlans - ActivityPlanTiming" ; } }

		// ActivPlan_PatternRow[] ActivPlan_PatternRows {get;}

		public ActivPlan_PatternRow[] GetActivPlan_PatternRows ()
		{
			// Uses the same pattern as GetActivityPlanTimingRows, over the relation to
			// ActivPlan_Pattern.
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows ( "ActivityPlans - ActivPlan_Pattern" ) ;
			int numItems = c1DataRows.Length ;
			ActivPlan_PatternRow[] returnArray = new ActivPlan_PatternRow [ numItems ] ;
			for ( int count = 0 ; count < numItems ; count ++ )
			{
				returnArray [ count ] = new ActivPlan_PatternRow ( c1DataRows [ count ] ) ;
			}
			return returnArray;
		}
		

		public static string RelationNameActivityPlans___ActivPlan_Pattern {get {  return "ActivityPlans - ActivPlan_Pattern" ; } }

		// AthleteActivityPlansRow[] AthleteActivityPlansRows {get;}

		public AthleteActivityPlansRow[] GetAthleteActivityPlansRows ()
		{
			// Uses the same pattern again for the relation to AthleteActivityPlans, with one array
			// slot per child row.
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows ( "ActivityPlans - AthleteActivityPlans" ) ;
			int numItems = c1DataRows.Length ;
			AthleteActivityPlansRow[] returnArray = new AthleteActivityPlansRow [ numItems ] ;
			for ( int count = 0 ; count < numItems ; count ++ )
			{
				returnArray [ count ] = new AthleteActivityPlansRow ( c1DataRows [ count ] ) ;
			}
			return returnArray;
		}
		

		public static string RelationNameActivityPlans___AthleteActivityPlans {get {  return "ActivityPlans - AthleteActivityPlans" ; } }
	}
	/*===============================================================================================================
	'  Table:  ActivityPlanTiming
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	ActivityPlanTimingKey ( System.Int32 )
	'	ActivityPlanKey ( System.Int32 )
	'	DayNbr ( System.Int32 )
	'	ActiveFlag ( System.Boolean )
	'	Notes ( System.String )
	'	TotalTime ( System.Int32 )
	'	WeekPatternKey ( System.Int32 )
	'=============================================================================================================*/

	public class ActivityPlanTimingRow
	{
		/// <summary>
		/// Wraps one ActivityPlanTiming row. It sits in the middle of the chain, with a parent plan
		/// above it and activity and ActivPlan_Hrs_SumDuration rows below.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal ActivityPlanTimingRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			_c1DataRow = c1DataRow;
		}

		public static ActivityPlanTimingRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // Returns null for a null row, or for a row from another table of this dataset such as
            // ActivityPlans.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activityplans" , "ActivityPlanTiming" ) ) ? null : new ActivityPlanTimingRow (c1DataRow);
		} 

		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "ActivityPlanTiming" ; } }

		// ActivityPlanTimingKey

		public System.Int32 ActivityPlanTimingKey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		public bool IsActivityPlanTimingKeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetActivityPlanTimingKeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		public static string FieldNameActivityPlanTimingKey {get {  return "ActivityPlanTimingKey" ; } }
		
		// ActivityPlanKey

		public System.Int32 ActivityPlanKey 
		{ 
			// Reading this column gives only the stored key value. GetActivityPlansRow follows the
			// relation to fetch the plan row itself.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
			set {  _c1DataRow.SetFieldValue( 1 , value ) ; } 
		}

		public bool IsActivityPlanKeyNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetActivityPlanKeyNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameActivityPlanKey {get {  return "ActivityPlanKey" ; } }
		
		// DayNbr

		public System.Int32 DayNbr 
		{ 
			// DayNbr is returned as stored; this wrapper applies no range check.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 2 ) ; } 
			set {  _c1DataRow.SetFieldValue( 2 , value ) ; } 
		}

		public bool IsDayNbrNull ()  {  return _c1DataRow.IsFieldValueNull(2) ; } 
		public void SetDayNbrNull ()  {  _c1DataRow.SetFieldValueNull(2) ; } 
		public static string FieldNameDayNbr {get {  return "DayNbr" ; } }
		
		// ActiveFlag

		public System.Boolean ActiveFlag 
		{ 
			get {  return ( System.Boolean ) _c1DataRow.GetFieldValueNotNull( 3 ) ; } 
            set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsActiveFlagNull ()  {  return _c1DataRow.IsFieldValueNull(3) ; } 
		public void SetActiveFlagNull ()  {  _c1DataRow.SetFieldValueNull(3) ; } 
		public static string FieldNameActiveFlag {get {  return "ActiveFlag" ; } }
		
		// Notes

		public System.String Notes 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 4 ) ; } 
            set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsNotesNull ()  {  return _c1DataRow.IsFieldValueNull(4) ; } 
		public void SetNotesNull ()  {  _c1DataRow.SetFieldValueNull(4) ; } 
		public static string FieldNameNotes {get {  return "Notes" ; } }
		
		// TotalTime

		public System.Int32 TotalTime 
		{ 
			// TotalTime is column 5. The getter and setter pass the Int32 through without checking
			// or converting it.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 5 ) ; } 
			set {  _c1DataRow.SetFieldValue( 5 , value ) ; } 
		}

		public bool IsTotalTimeNull ()  {  return _c1DataRow.IsFieldValueNull(5) ; } 
		public void SetTotalTimeNull ()  {  _c1DataRow.SetFieldValueNull(5) ; } 
		public static string FieldNameTotalTime {get {  return "TotalTime" ; } }
		
		// WeekPatternKey

		public System.Int32 WeekPatternKey 
		{ 
			// Column 6 is the last column of this table; indexes run 0 to 6.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 6 ) ; } 
			set {  _c1DataRow.SetFieldValue( 6 , value ) ; } 
		}

		public bool IsWeekPatternKeyNull ()  {  return _c1DataRow.IsFieldValueNull(6) ; } 
		public void SetWeekPatternKeyNull ()  {  _c1DataRow.SetFieldValueNull(6) ; } 
		public static string FieldNameWeekPatternKey {get {  return "WeekPatternKey" ; } }
		
		// ActivityPlansRow ActivityPlansRow {get;}

		public ActivityPlansRow GetActivityPlansRow ()
		{
			// Uses the same relation name as ActivityPlansRow.GetActivityPlanTimingRows, here
			// walked from child to parent.
			C1.Data.C1DataRow c1DataRow = _c1DataRow.GetParentRow ( "ActivityPlans - ActivityPlanTiming" ) ;
			// Returns null when the row has no parent in that relation. Otherwise it returns a new
			// wrapper built without Obj's check.
			return ( c1DataRow == null ) ? null : new ActivityPlansRow ( c1DataRow ) ;
		}

		// ActivityPlanActivitiesRow[] ActivityPlanActivitiesRows {get;}

		public ActivityPlanActivitiesRow[] GetActivityPlanActivitiesRows ()
		{
			// This relation name is shared with
			// ActivityPlanActivitiesRow.GetActivityPlanTimingRow, which walks the same link back
			// up.
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows ( "ActivityPlanTiming - ActivityPlanActivities" ) ;
			int numItems = c1DataRows.Length ;
			ActivityPlanActivitiesRow[] returnArray = new ActivityPlanActivitiesRow [ numItems ] ;
			for ( int count = 0 ; count < numItems ; count ++ )
			{
				// Wrappers are built in the order GetChildRows returns the rows; nothing here
				// sorts them by PlannedDuration or by key.
				returnArray [ count ] = new ActivityPlanActivitiesRow ( c1DataRows [ count ] ) ;
			}
			return returnArray;
		}
		

		public static string RelationNameActivityPlanTiming___ActivityPlanActivities {get {  return "ActivityPlanTiming - ActivityPlanActivities" ; } }

		// ActivPlan_Hrs_SumDurationRow[] ActivPlan_Hrs_SumDurationRows {get;}

		public ActivPlan_Hrs_SumDurationRow[] GetActivPlan_Hrs_SumDurationRows ()
		{
			// Fetches children through the relation to ActivPlan_Hrs_SumDuration, wrapping one per
			// row like the other child lookups.
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows ( "ActivityPlanTiming - ActivPlan_Hrs_SumDuration" ) ;
			int numItems = c1DataRows.Length ;
			ActivPlan_Hrs_SumDurationRow[] returnArray = new ActivPlan_Hrs_SumDurationRow [ numItems ] ;
			for ( int count = 0 ; count < numItems ; count ++ )
			{
				returnArray [ count ] = new ActivPlan_Hrs_SumDurationRow ( c1DataRows [ count ] ) ;
			}
			return returnArray;
		}
		

		public static string RelationNameActivityPlanTiming___ActivPlan_Hrs_SumDuration {get {  return "ActivityPlanTiming - ActivPlan_Hrs_SumDuration" ; } }
	}
	/*===============================================================================================================
	'  Table:  ActivityPlanActivities
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	ActivityPlanActivitykey ( System.Int32 )
	'	ActivityPlanTimingKey ( System.Int32 )
	'	ActiveFlag ( System.Boolean )
	'	ActivityKey ( System.Int32 )
	'	Notes ( System.String )
	'	PlannedDuration ( System.Int32 )
	'=============================================================================================================*/
	
	public class ActivityPlanActivitiesRow
	{
		/// <summary>
		/// Wraps one ActivityPlanActivities row, which sits below a timing row in the chain. It has
		/// one parent accessor and three child accessors.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal ActivityPlanActivitiesRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			_c1DataRow = c1DataRow;
		}

		public static ActivityPlanActivitiesRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // Returns null for a null row or for a row outside ds_activityplans /
            // ActivityPlanActivities.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activityplans" , "ActivityPlanActivities" ) ) ? null : new ActivityPlanActivitiesRow (c1DataRow);
		} 

		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "ActivityPlanActivities" ; } }

		// ActivityPlanActivitykey

		public System.Int32 ActivityPlanActivitykey 
		{ 
			// Column 0 keeps the lowercase "key" spelling, and FieldNameActivityPlanActivitykey
			// returns that same spelling.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		public bool IsActivityPlanActivitykeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetActivityPlanActivitykeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		public static string FieldNameActivityPlanActivitykey {get {  return "ActivityPlanActivitykey" ; } }
		
		// ActivityPlanTimingKey

		public System.Int32 ActivityPlanTimingKey 
		{ 
			// Column 1 stores the timing key. GetActivityPlanTimingRow reaches the timing row
			// itself through the relation.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
			set {  _c1DataRow.SetFieldValue( 1 , value ) ; } 
		}

		public bool IsActivityPlanTimingKeyNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetActivityPlanTimingKeyNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameActivityPlanTimingKey {get {  return "ActivityPlanTimingKey" ; } }
		
		// ActiveFlag

		public System.Boolean ActiveFlag 
		{ 
			get {  return ( System.Boolean ) _c1DataRow.GetFieldValueNotNull( 2 ) ; } 
            set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsActiveFlagNull ()  {  return _c1DataRow.IsFieldValueNull(2) ; } 
		public void SetActiveFlagNull ()  {  _c1DataRow.SetFieldValueNull(2) ; } 
		public static string FieldNameActiveFlag {get {  return "ActiveFlag" ; } }
		
		// ActivityKey

		public System.Int32 ActivityKey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 3 ) ; } 
			set {  _c1DataRow.SetFieldValue( 3 , value ) ; } 
		}

		public bool IsActivityKeyNull ()  {  return _c1DataRow.IsFieldValueNull(3) ; } 
		public void SetActivityKeyNull ()  {  _c1DataRow.SetFieldValueNull(3) ; } 
		public static string FieldNameActivityKey {get {  return "ActivityKey" ; } }
		
		// Notes

		public System.String Notes 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 4 ) ; } 
            set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsNotesNull ()  {  return _c1DataRow.IsFieldValueNull(4) ; } 
		public void SetNotesNull ()  {  _c1DataRow.SetFieldValueNull(4) ; } 
		public static string FieldNameNotes {get {  return "Notes" ; } }
		
		// PlannedDuration

		public System.Int32 PlannedDuration 
		{ 
			// PlannedDuration is column 5, unboxed to Int32. A boxed value of another numeric type
			// throws InvalidCastException rather than converting.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 5 ) ; } 
			set {  _c1DataRow.SetFieldValue( 5 , value ) ; } 
		}

		public bool IsPlannedDurationNull ()  {  return _c1DataRow.IsFieldValueNull(5) ; } 
		public void SetPlannedDurationNull ()  {  _c1DataRow.SetFieldValueNull(5) ; } 
		public static string FieldNamePlannedDuration {get {  return "PlannedDuration" ; } }
		
		// ActivityPlanTimingRow ActivityPlanTimingRow {get;}

		public ActivityPlanTimingRow GetActivityPlanTimingRow ()
		{
			// The relation name must match the one used by
			// ActivityPlanTimingRow.GetActivityPlanActivitiesRows, which walks the same link
			// downward.
			C1.Data.C1DataRow c1DataRow = _c1DataRow.GetParentRow ( "ActivityPlanTiming - ActivityPlanActivities" ) ;
			// Returns null when no parent timing row exists in that relation.
			return ( c1DataRow == null ) ? null : new ActivityPlanTimingRow ( c1DataRow ) ;
		}

		// ActivityPlanEnergyRow[] ActivityPlanEnergyRows {get;}

		public ActivityPlanEnergyRow[] GetActivityPlanEnergyRows ()
		{
			// Fetches children through "ActivityPlanActivities - ActivityPlanEnergy". An activity
			// whose GetChildRows call returns no rows gives an empty array.
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows ( "ActivityPlanActivities - ActivityPlanEnergy" ) ;
			int numItems = c1DataRows.Length ;
			ActivityPlanEnergyRow[] returnArray = new ActivityPlanEnergyRow [ numItems ] ;
			for ( int count = 0 ; count < numItems ; count ++ )
			{
				returnArray [ count ] = new ActivityPlanEnergyRow ( c1DataRows [ count ] ) ;
			}
			return returnArray;
		}
		

		public static string RelationNameActivityPlanActivities___ActivityPlanEnergy {get {  return "ActivityPlanActivities - ActivityPlanEnergy" ; } }

		// ActivPlan_EnergyRow[] ActivPlan_EnergyRows {get;}

		public ActivPlan_EnergyRow[] GetActivPlan_EnergyRows ()
		{
			// Follows a second, separate relation to ActivPlan_Energy. The two energy lookups use
			// distinct relation names and return distinct wrapper types.
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows ( "ActivityPlanActivities - ActivPlan_Energy" ) ;
			int numItems = c1DataRows.Length ;
			ActivPlan_EnergyRow[] returnArray = new ActivPlan_EnergyRow [ numItems ] ;
			for ( int count = 0 ; count < numItems ; count ++ )
			{
				returnArray [ count ] = new ActivPlan_EnergyRow ( c1DataRows [ count ] ) ;
			}
			return returnArray;
		}
		

		public static string RelationNameActivityPlanActivities___ActivPlan_Energy {get {  return "ActivityPlanActivities - ActivPlan_Energy" ; } }

		// ActivPlan_ActivityInfoRow[] ActivPlan_ActivityInfoRows {get;}

		public ActivPlan_ActivityInfoRow[] GetActivPlan_ActivityInfoRows ()
		{
			// Fetches children through the ActivPlan_ActivityInfo relation, wrapped in the order
			// returned.
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows ( "ActivityPlanActivities - ActivPlan_ActivityInfo" ) ;
			int numItems = c1DataRows.Length ;
			ActivPlan_ActivityInfoRow[] returnArray = new ActivPlan_ActivityInfoRow [ numItems ] ;
			for ( int count = 0 ; count < numItems ; count ++ )
			{
				returnArray [ count ] = new ActivPlan_ActivityInfoRow ( c1DataRows [ count ] ) ;
			}
			return returnArray;
		}
		

		public static string RelationNameActivityPlanActivities___ActivPlan_ActivityInfo {get {  return "ActivityPlanActivities - ActivPlan_ActivityInfo" ; } }
	}
	/*===============================================================================================================
	'  Table:  ActivPlan_Timing
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	ActivityTimingKey ( System.Int32 )
	'	ActivityTimingDesc ( System.String )
	'=============================================================================================================*/
	
	public class ActivPlan_TimingRow
	{
		/// <summary>
		/// A two-column wrapper with no relation accessors.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal ActivPlan_TimingRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			_c1DataRow = c1DataRow;
		}

		public static ActivPlan_TimingRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // Accepts only ds_activityplans / ActivPlan_Timing rows and returns null for anything
            // else.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activityplans" , "ActivPlan_Timing" ) ) ? null : new ActivPlan_TimingRow (c1DataRow);
		} 

		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "ActivPlan_Timing" ; } }

		// ActivityTimingKey

		public System.Int32 ActivityTimingKey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		public bool IsActivityTimingKeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetActivityTimingKeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		public static string FieldNameActivityTimingKey {get {  return "ActivityTimingKey" ; } }
		
		// ActivityTimingDesc

		public System.String ActivityTimingDesc 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
            set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsActivityTimingDescNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetActivityTimingDescNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameActivityTimingDesc {get {  return "ActivityTimingDesc" ; } }
		
	}
	/*===============================================================================================================
	'  Table:  ActivPlan_Activity
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	ActivityKey ( System.Int32 )
	'	ActivityDesc ( System.String )
	'	ActivityTypeDesc ( System.String )
	'	Activity ( System.String )
	'=============================================================================================================*/
	
	public class ActivPlan_ActivityRow
	{
		/// <summary>
		/// A four-column wrapper with no relation accessors.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal ActivPlan_ActivityRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			_c1DataRow = c1DataRow;
		}

		public static ActivPlan_ActivityRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // Returns null for a null row or for any row not from ds_activityplans /
            // ActivPlan_Activity.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activityplans" , "ActivPlan_Activity" ) ) ? null : new ActivPlan_ActivityRow (c1DataRow);
		} 

		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "ActivPlan_Activity" ; } }

		// ActivityKey

		public System.Int32 ActivityKey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		public bool IsActivityKeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetActivityKeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		public static string FieldNameActivityKey {get {  return "ActivityKey" ; } }
		
		// ActivityDesc

		public System.String ActivityDesc 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
            set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsActivityDescNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetActivityDescNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameActivityDesc {get {  return "ActivityDesc" ; } }
		
		// ActivityTypeDesc

		public System.String ActivityTypeDesc 
		{ 
			// This column has the same name as Activ_TypeRow.ActivityTypeDesc in ds_activities,
			// but it is a column of this table, read at index 2 instead of 1.
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 2 ) ; } 
            set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsActivityTypeDescNull ()  {  return _c1DataRow.IsFieldValueNull(2) ; } 
		public void SetActivityTypeDescNull ()  {  _c1DataRow.SetFieldValueNull(2) ; } 
		public static string FieldNameActivityTypeDesc {get {  return "ActivityTypeDesc" ; } }
		
		// Activity

		public System.String Activity 
		{ 
			// Column 3 is the last column of this table; indexes run 0 to 3.
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 3 ) ; } 
            set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsActivityNull ()  {  return _c1DataRow.IsFieldValueNull(3) ; } 
		public void SetActivityNull ()  {  _c1DataRow.SetFieldValueNull(3) ; } 
		public static string FieldNameActivity {get {  return "Activity" ; } }
	}
	
	/*===============================================================================================================
	'  End Tables
	'=============================================================================================================*/
}
