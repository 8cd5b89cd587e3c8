/*
 * Wraps rows of the ds_activities dataset in typed classes, one class per table, each holding a
 * single C1DataRow and reading or writing its columns by fixed position. Callers get a wrapper
 * from the static Obj factory, which checks that the row belongs to the expected dataset and
 * table. They then use the typed properties, the IsXNull/SetXNull pairs, and the FieldName and
 * TableViewName strings that name columns and tables. ActivityEnergyRow can also reach its parent
 * row through a named relation. No wrapper stores column values of its own, so every get and set
 * goes straight to the underlying row.
 */
namespace lanlanex.DataObjects.ds_activities {

	/*===============================================================================================================
	'  Table:  ActivityEnergy
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	ActivityEnergyKey ( System.Int32 )
	'	ActiveFlag ( System.Boolean )
	'	Activitykey ( System.Int32 )
	'	VigorKey ( System.Int32 )
	'	Notes ( System.String )
	'=============================================================================================================*/
	
	public class ActivityEnergyRow
	{
		/// <summary>
		/// This row is the class's only state, and every property reads and writes it directly. Two
		/// wrappers built over the same C1DataRow therefore see each other's changes at once.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal ActivityEnergyRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			// There is no check here that the row belongs to ActivityEnergy. The constructor is
			// internal, so code outside this assembly must go through Obj, which makes that check.
			_c1DataRow = c1DataRow;
		}

		public static ActivityEnergyRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // Returns null rather than throwing for both a null row and a row from another rowset.
            // For example, passing an Activ_Vigor row here yields null, so callers must test the
            // result.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activities" , "ActivityEnergy" ) ) ? null : new ActivityEnergyRow (c1DataRow);
		} 

		/// <summary>
		/// Exposes the wrapped row itself, the same object the accessors use, for handing back to
		/// C1 data calls.
		/// </summary>
		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "ActivityEnergy" ; } }

		// ActivityEnergyKey

		public System.Int32 ActivityEnergyKey 
		{ 
			// Reads column 0 by position. The indexes follow the column order in the table header
			// above, so reordering the table's columns without renumbering these calls would read
			// the wrong field. The result is unboxed straight to Int32 with no null handling of
			// its own, so test IsActivityEnergyKeyNull first when the column may be null.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		/// <summary>
		/// With SetActivityEnergyKeyNull, this is how a null is read or written, since the typed
		/// property above is a non-nullable Int32.
		/// </summary>
		public bool IsActivityEnergyKeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetActivityEnergyKeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		/// <summary>
		/// Gives the column name for code that addresses columns by name, while the accessors above
		/// use the index. The two must refer to the same column of the schema.
		/// </summary>
		public static string FieldNameActivityEnergyKey {get {  return "ActivityEnergyKey" ; } }
		
		// ActiveFlag

		public System.Boolean ActiveFlag 
		{ 
			get {  return ( System.Boolean ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
            set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsActiveFlagNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetActiveFlagNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameActiveFlag {get {  return "ActiveFlag" ; } }
		
		// Activitykey

		public System.Int32 Activitykey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 2 ) ; } 
			set {  _c1DataRow.SetFieldValue( 2 , value ) ; } 
		}

		public bool IsActivitykeyNull ()  {  return _c1DataRow.IsFieldValueNull(2) ; } 
		public void SetActivitykeyNull ()  {  _c1DataRow.SetFieldValueNull(2) ; } 
		public static string FieldNameActivitykey {get {  return "Activitykey" ; } }
		
		// VigorKey

		public System.Int32 VigorKey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 3 ) ; } 
			set {  _c1DataRow.SetFieldValue( 3 , value ) ; } 
		}

		public bool IsVigorKeyNull ()  {  return _c1DataRow.IsFieldValueNull(3) ; } 
		public void SetVigorKeyNull ()  {  _c1DataRow.SetFieldValueNull(3) ; } 
		public static string FieldNameVigorKey {get {  return "VigorKey" ; } }
		
		// Notes

		public System.String Notes 
		{ 
			// Notes is a reference type, yet its null state is still reported through IsNotesNull
			// and SetNotesNull like the value columns.
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 4 ) ; } 
            set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsNotesNull ()  {  return _c1DataRow.IsFieldValueNull(4) ; } 
		public void SetNotesNull ()  {  _c1DataRow.SetFieldValueNull(4) ; } 
		public static string FieldNameNotes {get {  return "Notes" ; } }
		
		// ActivitiesRow ActivitiesRow {get;}

		public ActivitiesRow GetActivitiesRow ()
		{
			// Finds the parent by relation name. The string must match the relation defined in the
			// dataset exactly, including the spaces around the dash.
			C1.Data.C1DataRow c1DataRow = _c1DataRow.GetParentRow ( "Activities - ActivityEnergy" ) ;
			// Wraps the parent with the constructor, not Obj, so no rowset-name check is made.
			// Returns null when this row has no parent in that relation.
			return ( c1DataRow == null ) ? null : new ActivitiesRow ( c1DataRow ) ;
		}
	}
	/*===============================================================================================================
	'  Table:  Activ_Vigor
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	VigorKey ( System.Int32 )
	'	VigorDesc ( System.String )
	'	Vigor ( System.String )
	'	METLevel ( System.Single )
	'=============================================================================================================*/
	
	public class Activ_VigorRow
	{
		/// <summary>
		/// Follows the same single-row wrapper pattern as ActivityEnergyRow, but Activ_VigorRow has
		/// no relation accessors.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal Activ_VigorRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			_c1DataRow = c1DataRow;
		}

		public static Activ_VigorRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // Accepts only rows whose full rowset name is ds_activities / Activ_Vigor; anything
            // else, or null, gives null.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activities" , "Activ_Vigor" ) ) ? null : new Activ_VigorRow (c1DataRow);
		} 

		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "Activ_Vigor" ; } }

		// VigorKey

		public System.Int32 VigorKey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		public bool IsVigorKeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetVigorKeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		public static string FieldNameVigorKey {get {  return "VigorKey" ; } }
		
		// VigorDesc

		public System.String VigorDesc 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
            set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsVigorDescNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetVigorDescNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameVigorDesc {get {  return "VigorDesc" ; } }
		
		// Vigor

		public System.String Vigor 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 2 ) ; } 
            set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsVigorNull ()  {  return _c1DataRow.IsFieldValueNull(2) ; } 
		public void SetVigorNull ()  {  _c1DataRow.SetFieldValueNull(2) ; } 
		public static string FieldNameVigor {get {  return "Vigor" ; } }
		
		// METLevel

		public System.Single METLevel 
		{ 
			// METLevel is column 3 and is unboxed to Single, so the stored value must be a boxed
			// float. A boxed double would throw InvalidCastException on this cast rather than
			// convert.
			get {  return ( System.Single ) _c1DataRow.GetFieldValueNotNull( 3 ) ; } 
			set {  _c1DataRow.SetFieldValue( 3 , value ) ; } 
		}

		public bool IsMETLevelNull ()  {  return _c1DataRow.IsFieldValueNull(3) ; } 
		public void SetMETLevelNull ()  {  _c1DataRow.SetFieldValueNull(3) ; } 
		public static string FieldNameMETLevel {get {  return "METLevel" ; } }
		
	}
	/*===============================================================================================================
	'  Table:  Activ_Type
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	ActivityTypeKey ( System.Int32 )
	'	ActivityTypeDesc ( System.String )
	'=============================================================================================================*/
	
	public class Activ_TypeRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal Activ_TypeRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			_c1DataRow = c1DataRow;
		}

		public static Activ_TypeRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // Returns null for a null row or for a row of any other table, including the other
            // Activ_ tables of this dataset.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activities" , "Activ_Type" ) ) ? null : new Activ_TypeRow (c1DataRow);
		} 

		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "Activ_Type" ; } }

		// ActivityTypeKey

		public System.Int32 ActivityTypeKey 
		{ 
			// Column 0 is unboxed to Int32. A boxed value of another numeric type, such as Int64,
			// throws InvalidCastException here rather than converting.
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		public bool IsActivityTypeKeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetActivityTypeKeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		public static string FieldNameActivityTypeKey {get {  return "ActivityTypeKey" ; } }
		
		// ActivityTypeDesc

		public System.String ActivityTypeDesc 
		{ 
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
            set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsActivityTypeDescNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetActivityTypeDescNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameActivityTypeDesc {get {  return "ActivityTypeDesc" ; } }
		
	}
	/*===============================================================================================================
	'  Table:  Activ_MinMax
	'---------------------------------------------------------------------------------------------------------------
	' Data Columns
	'	MinMaxKey ( System.Int32 )
	'	MinMaxDesc ( System.String )
	'=============================================================================================================*/

	public class Activ_MinMaxRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		// Constructors
		internal Activ_MinMaxRow (C1.Data.C1DataRow c1DataRow) 
		{ 
			_c1DataRow = c1DataRow;
		}

		public static Activ_MinMaxRow Obj (C1.Data.C1DataRow c1DataRow)
		{
            // Makes the same check as the other Obj factories, against ds_activities /
            // Activ_MinMax.
            return ( c1DataRow == null || ! c1DataRow.CheckFullRowsetName ( "ds_activities" , "Activ_MinMax" ) ) ? null : new Activ_MinMaxRow (c1DataRow);
		} 

		public C1.Data.C1DataRow Row { get {  return _c1DataRow ; } }

		// Table View Name
		public static string TableViewName {get {  return "Activ_MinMax" ; } }

		// MinMaxKey

		public System.Int32 MinMaxKey 
		{ 
			get {  return ( System.Int32 ) _c1DataRow.GetFieldValueNotNull( 0 ) ; } 
			set {  _c1DataRow.SetFieldValue( 0 , value ) ; } 
		}

		public bool IsMinMaxKeyNull ()  {  return _c1DataRow.IsFieldValueNull(0) ; } 
		public void SetMinMaxKeyNull ()  {  _c1DataRow.SetFieldValueNull(0) ; } 
		public static string FieldNameMinMaxKey {get {  return "MinMaxKey" ; } }
		
		// MinMaxDesc

		public System.String MinMaxDesc 
		{ 
			// Column 1 is the last column of Activ_MinMax; indexes for this table run 0 to 1.
			get {  return ( System.String ) _c1DataRow.GetFieldValueNotNull( 1 ) ; } 
            set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsMinMaxDescNull ()  {  return _c1DataRow.IsFieldValueNull(1) ; } 
		public void SetMinMaxDescNull ()  {  _c1DataRow.SetFieldValueNull(1) ; } 
		public static string FieldNameMinMaxDesc {get {  return "MinMaxDesc" ; } }
	}
	
	/*===============================================================================================================
	'  End Tables
	'=============================================================================================================*/
}
