/*
 * Typed row wrappers for the tables of the ds_athlete_diets dataset. Each wrapper holds one
 * C1DataRow and turns positional field access into named, typed properties. Callers get a wrapper
 * in one of two ways: through the static Obj factory, which refuses rows from other tables, or
 * through the navigation methods, which wrap the parent and child rows reached over named
 * relations. Every property reads and writes by column index, so the index order in each class
 * must follow that table's column order in the dataset schema. A wrapper keeps no state besides
 * the wrapped row, so edits made through any wrapper go into the shared underlying row.
 */
namespace dl_athletes.DataObjects.ds_athlete_diets
{
	using System;
	using C1.Data;

	// ***************************************************************
	/// <summary>
	/// Class for working with a typed row in Ath_AthleteInfo.
	/// </summary>

	public class Ath_AthleteInfoRow
	{
		/// <summary>
		/// The wrapped row. Every accessor in this class reads or writes through it, and nothing in
		/// the class reassigns it after construction.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary>
		/// Unlike Obj, this stores the row with no null check and no table check. The navigation
		/// methods in this file call it directly on rows they fetched through a relation.
		/// </summary>
		internal Ath_AthleteInfoRow( C1.Data.C1DataRow c1DataRow ) 
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null instead of throwing when the row is null or when CheckFullRowsetName says
		/// it does not belong to the Ath_AthleteInfo table of ds_athlete_diets. For example,
		/// passing a row from AthleteDietStages yields null, so callers must test the result before
		/// using it.
		/// </summary>
		public static Ath_AthleteInfoRow Obj( C1.Data.C1DataRow c1DataRow ) 
		{
			if( c1DataRow == null ||
				!c1DataRow.CheckFullRowsetName( "ds_athlete_diets", "Ath_AthleteInfo" ))
				return null;

			return new Ath_AthleteInfoRow( c1DataRow );
		}

		/// <summary>
		/// Exposes the wrapped row so callers can pass it to library code or rewrap it with another
		/// class's Obj, which then checks its table again.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get
			{
				return ( _c1DataRow );
			}
		}
		/// <summary>
		/// Same literal that Obj passes to CheckFullRowsetName; keep the two in step when renaming
		/// the table.
		/// </summary>
		public static string TableViewName 
		{
			get
			{
				return( "Ath_AthleteInfo" );
			}
		}
		/// <summary>
		/// Column 0. The getter unboxes straight to int, which throws InvalidCastException if the
		/// stored value is boxed as any other type, such as long. Call IsAthleteKeyNull first when
		/// the column may be empty.
		/// </summary>
		public int AthleteKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 0 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 0, value ); 
			}
		}
		public bool IsAthleteKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 0 )); 
		}
		/// <summary>
		/// Marks column 0 null in the row instead of writing a sentinel such as 0. Because an int
		/// property cannot hold null, IsAthleteKeyNull is the only way to tell an unset key from a
		/// real key of 0.
		/// </summary>
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 0 ); 
		}
		/// <summary>
		/// The column name strings let callers address fields by name. Each one must name the same
		/// column that the matching property reaches by index.
		/// </summary>
		public static string FieldNameAthleteKey 
		{
			get
			{
				return( "AthleteKey" );
			}
		}
		/// <summary>
		/// Column 1. Indices are counted per table, so the same index means a different column in
		/// each class below.
		/// </summary>
		public int UOMClassKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 1 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 1, value ); 
			}
		}
		public bool IsUOMClassKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 1 )); 
		}
		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 1 ); 
		}
		public static string FieldNameUOMClassKey 
		{
			get
			{
				return( "UOMClassKey" );
			}
		}
		/// <summary>
		/// Column 2, the last column of this table. The getter casts to string, so the stored value
		/// must be a string or the cast throws.
		/// </summary>
		public string AthleteName 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 2 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 2, value ); 
			}
		}
		public bool IsAthleteNameNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 2 )); 
		}
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull( 2 ); 
		}
		public static string FieldNameAthleteName 
		{
			get
			{
				return( "AthleteName" );
			}
		}
		/// <summary>
		/// Fetches the child rows through the relation named by the literal, then wraps each one in
		/// the same order. Three child rows give a three-element array, and an empty child set
		/// gives an empty array.
		/// </summary>
		public Ath_DietReadingTypesRow[] GetAth_DietReadingTypesRows()
		{
			// This relation name must match the one declared in the dataset schema and the value
			// of RelationNameAth_AthleteInfo___Ath_DietReadingTypes. The two are separate literals
			// and must be changed together.
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows( 
				"Ath_AthleteInfo - Ath_DietReadingTypes" );

			int nChildRows = childRows.Length;

			Ath_DietReadingTypesRow[] rows = new Ath_DietReadingTypesRow[ nChildRows ];

			// Uses the internal constructor because the relation already fixes the child table, so
			// the Obj table check is not repeated for each row.
			for( int i=0; i < nChildRows; ++i )
				rows[i] = new Ath_DietReadingTypesRow( childRows[i] ); 

			return( rows );
			
		}
		/// <summary>
		/// The property name replaces the " - " in the relation name with three underscores; the
		/// returned string is the form the library expects.
		/// </summary>
		public static string RelationNameAth_AthleteInfo___Ath_DietReadingTypes 
		{
			get
			{
				return( "Ath_AthleteInfo - Ath_DietReadingTypes" );
			}
		}
		/// <summary>
		/// Same pattern over the AthleteDietStages relation. Each returned stage can in turn be
		/// walked down to its reading rows and stage info rows.
		/// </summary>
		public AthleteDietStagesRow[] GetAthleteDietStagesRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows( 
				"Ath_AthleteInfo - AthleteDietStages" );

			int nChildRows = childRows.Length;

			AthleteDietStagesRow[] rows = new AthleteDietStagesRow[ nChildRows ];

			for( int i=0; i < nChildRows; ++i )
				rows[i] = new AthleteDietStagesRow( childRows[i] ); 

			return( rows );
			
		}
		public static string RelationNameAth_AthleteInfo___AthleteDietStages 
		{
			get
			{
				return( "Ath_AthleteInfo - AthleteDietStages" );
			}
		}
		/// <summary>
		/// Same pattern over the AthleteReadingPlans relation. Each returned plan leads back here
		/// through its GetAth_AthleteInfoRow.
		/// </summary>
		public AthleteReadingPlansRow[] GetAthleteReadingPlansRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows( 
				"Ath_AthleteInfo - AthleteReadingPlans" );

			int nChildRows = childRows.Length;

			AthleteReadingPlansRow[] rows = new AthleteReadingPlansRow[ nChildRows ];

			for( int i=0; i < nChildRows; ++i )
				rows[i] = new AthleteReadingPlansRow( childRows[i] ); 

			return( rows );
			
		}
		public static string RelationNameAth_AthleteInfo___AthleteReadingPlans 
		{
			get
			{
				return( "Ath_AthleteInfo - AthleteReadingPlans" );
			}
		}

		//    Utility methods:

		public Ath_UOMclassesRow GetAth_UOMclassesRow()
		{
			// Walks up the relation in which Ath_AthleteInfo is the child. When no parent row
			// matches, the result is null, so callers must check it before reading fields.
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow( 
				"Ath_UOMclasses - Ath_AthleteInfo" );

			return ( parentRow == null ? null : new Ath_UOMclassesRow( parentRow ) ); 
		}
	}

	// ***************************************************************
	/// <summary>
	/// Class for working with a typed row in Ath_DietReadingTypes.
	/// </summary>

	public class Ath_DietReadingTypesRow
	{
		/// <summary>
		/// The wrapped row, set only by the constructor. It is shared by every property in this
		/// class.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_DietReadingTypesRow( C1.Data.C1DataRow c1DataRow ) 
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Same check as the other Obj factories, here against the Ath_DietReadingTypes table; a
		/// null or foreign row gives null.
		/// </summary>
		public static Ath_DietReadingTypesRow Obj( C1.Data.C1DataRow c1DataRow ) 
		{
			if( c1DataRow == null ||
				!c1DataRow.CheckFullRowsetName( "ds_athlete_diets", "Ath_DietReadingTypes" ))
				return null;

			return new Ath_DietReadingTypesRow( c1DataRow );
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return ( _c1DataRow );
			}
		}
		public static string TableViewName 
		{
			get
			{
				return( "Ath_DietReadingTypes" );
			}
		}
		/// <summary>
		/// Five columns, indices 0 through 4, in the order of the properties below. Adding a column
		/// in the schema means extending this index sequence, not reusing an index.
		/// </summary>
		public int AthleteKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 0 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 0, value ); 
			}
		}
		public bool IsAthleteKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 0 )); 
		}
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 0 ); 
		}
		public static string FieldNameAthleteKey 
		{
			get
			{
				return( "AthleteKey" );
			}
		}
		public int ReadingTypeUOMKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 1 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 1, value ); 
			}
		}
		public bool IsReadingTypeUOMKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 1 )); 
		}
		public void SetReadingTypeUOMKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 1 ); 
		}
		public static string FieldNameReadingTypeUOMKey 
		{
			get
			{
				return( "ReadingTypeUOMKey" );
			}
		}
		public string ReadingTypeDesc 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 2 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 2, value ); 
			}
		}
		public bool IsReadingTypeDescNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 2 )); 
		}
		public void SetReadingTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull( 2 ); 
		}
		public static string FieldNameReadingTypeDesc 
		{
			get
			{
				return( "ReadingTypeDesc" );
			}
		}
		/// <summary>
		/// Column 3. It holds a string, so the getter's cast throws for any other stored type.
		/// </summary>
		public string UOMDesc 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 3 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 3, value ); 
			}
		}
		public bool IsUOMDescNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 3 )); 
		}
		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull( 3 ); 
		}
		public static string FieldNameUOMDesc 
		{
			get
			{
				return( "UOMDesc" );
			}
		}
		/// <summary>
		/// The property uses an underscore where the real column name, returned by
		/// FieldNameReading_Type, has a space: "Reading Type". Code that looks fields up by name
		/// must use that string, not the property name.
		/// </summary>
		public string Reading_Type 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 4 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 4, value ); 
			}
		}
		public bool IsReading_TypeNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 4 )); 
		}
		public void SetReading_TypeNull()
		{
			_c1DataRow.SetFieldValueNull( 4 ); 
		}
		public static string FieldNameReading_Type 
		{
			get
			{
				return( "Reading Type" );
			}
		}

		//    Utility methods:

		public Ath_AthleteInfoRow GetAth_AthleteInfoRow()
		{
			// Walks up the same relation whose child rows GetAth_DietReadingTypesRows on
			// Ath_AthleteInfoRow lists, so the two methods are inverse navigations. The result is
			// null when no parent matches.
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow( 
				"Ath_AthleteInfo - Ath_DietReadingTypes" );

			return ( parentRow == null ? null : new Ath_AthleteInfoRow( parentRow ) ); 
		}
	}

	// ***************************************************************
	/// <summary>
	/// Class for working with a typed row in AthleteDietStages.
	/// </summary>

	public class AthleteDietStagesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal AthleteDietStagesRow( C1.Data.C1DataRow c1DataRow ) 
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Accepts only rows of AthleteDietStages in ds_athlete_diets. Anything else, including
		/// null, returns null.
		/// </summary>
		public static AthleteDietStagesRow Obj( C1.Data.C1DataRow c1DataRow ) 
		{
			if( c1DataRow == null ||
				!c1DataRow.CheckFullRowsetName( "ds_athlete_diets", "AthleteDietStages" ))
				return null;

			return new AthleteDietStagesRow( c1DataRow );
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return ( _c1DataRow );
			}
		}
		public static string TableViewName 
		{
			get
			{
				return( "AthleteDietStages" );
			}
		}
		/// <summary>
		/// Column 0 here, while AthleteKey sits at column 1 in this table but at column 0 in
		/// Ath_AthleteInfoRow. Copying accessors between classes must adjust the index.
		/// </summary>
		public int AthleteDietStageKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 0 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 0, value ); 
			}
		}
		public bool IsAthleteDietStageKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 0 )); 
		}
		public void SetAthleteDietStageKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 0 ); 
		}
		public static string FieldNameAthleteDietStageKey 
		{
			get
			{
				return( "AthleteDietStageKey" );
			}
		}
		public int AthleteKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 1 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 1, value ); 
			}
		}
		public bool IsAthleteKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 1 )); 
		}
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 1 ); 
		}
		public static string FieldNameAthleteKey 
		{
			get
			{
				return( "AthleteKey" );
			}
		}
		public int DietStageKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 2 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 2, value ); 
			}
		}
		public bool IsDietStageKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 2 )); 
		}
		public void SetDietStageKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 2 ); 
		}
		public static string FieldNameDietStageKey 
		{
			get
			{
				return( "DietStageKey" );
			}
		}
		/// <summary>
		/// Column 3, unboxed straight to System.DateTime. A stored string or other type makes the
		/// cast throw, and so does an empty column unless IsStartDateNull is checked first.
		/// </summary>
		public System.DateTime StartDate 
		{
			get
			{
				return ( (System.DateTime) _c1DataRow.GetFieldValueNotNull( 3 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 3, value ); 
			}
		}
		public bool IsStartDateNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 3 )); 
		}
		public void SetStartDateNull()
		{
			_c1DataRow.SetFieldValueNull( 3 ); 
		}
		public static string FieldNameStartDate 
		{
			get
			{
				return( "StartDate" );
			}
		}
		/// <summary>
		/// Column 4. It pairs with StartDate, but nothing in this class checks how the two dates
		/// are ordered.
		/// </summary>
		public System.DateTime EndDate 
		{
			get
			{
				return ( (System.DateTime) _c1DataRow.GetFieldValueNotNull( 4 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 4, value ); 
			}
		}
		public bool IsEndDateNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 4 )); 
		}
		public void SetEndDateNull()
		{
			_c1DataRow.SetFieldValueNull( 4 ); 
		}
		public static string FieldNameEndDate 
		{
			get
			{
				return( "EndDate" );
			}
		}
		/// <summary>
		/// Column 5, unboxed to bool. SetActiveFlagNull leaves a third state that this property
		/// cannot represent, so test IsActiveFlagNull when that state matters.
		/// </summary>
		public bool ActiveFlag 
		{
			get
			{
				return ( (bool) _c1DataRow.GetFieldValueNotNull( 5 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 5, value ); 
			}
		}
		public bool IsActiveFlagNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 5 )); 
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull( 5 ); 
		}
		public static string FieldNameActiveFlag 
		{
			get
			{
				return( "ActiveFlag" );
			}
		}
		public string Notes 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 6 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 6, value ); 
			}
		}
		public bool IsNotesNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 6 )); 
		}
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull( 6 ); 
		}
		public static string FieldNameNotes 
		{
			get
			{
				return( "Notes" );
			}
		}

		//    Utility methods:

		public Ath_AthleteInfoRow GetAth_AthleteInfoRow()
		{
			// Returns the Ath_AthleteInfo row owning this stage, the inverse of
			// GetAthleteDietStagesRows; null when none matches.
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow( 
				"Ath_AthleteInfo - AthleteDietStages" );

			return ( parentRow == null ? null : new Ath_AthleteInfoRow( parentRow ) ); 
		}
		/// <summary>
		/// Lists this stage's AthleteDietReadingTypes rows in the order the relation returns them.
		/// No children gives an empty array.
		/// </summary>
		public AthleteDietReadingTypesRow[] GetAthleteDietReadingTypesRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows( 
				"AthleteDietStages - AthleteDietReadingTypes" );

			int nChildRows = childRows.Length;

			AthleteDietReadingTypesRow[] rows = new AthleteDietReadingTypesRow[ nChildRows ];

			for( int i=0; i < nChildRows; ++i )
				rows[i] = new AthleteDietReadingTypesRow( childRows[i] ); 

			return( rows );
			
		}
		public static string RelationNameAthleteDietStages___AthleteDietReadingTypes 
		{
			get
			{
				return( "AthleteDietStages - AthleteDietReadingTypes" );
			}
		}
		/// <summary>
		/// Lists the Ath_dietstage_info rows related to this stage through the second relation this
		/// stage is parent of, wrapped in the same order.
		/// </summary>
		public Ath_dietstage_infoRow[] GetAth_dietstage_infoRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows( 
				"AthleteDietStages - Ath_dietstage_info" );

			int nChildRows = childRows.Length;

			Ath_dietstage_infoRow[] rows = new Ath_dietstage_infoRow[ nChildRows ];

			for( int i=0; i < nChildRows; ++i )
				rows[i] = new Ath_dietstage_infoRow( childRows[i] ); 

			return( rows );
			
		}
		public static string RelationNameAthleteDietStages___Ath_dietstage_info 
		{
			get
			{
				return( "AthleteDietStages - Ath_dietstage_info" );
			}
		}
	}

	// ***************************************************************
	/// <summary>
	/// Class for working with a typed row in AthleteDietReadingTypes.
	/// </summary>

	public class AthleteDietReadingTypesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal AthleteDietReadingTypesRow( C1.Data.C1DataRow c1DataRow ) 
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Same guard as the other factories, against AthleteDietReadingTypes.
		/// </summary>
		public static AthleteDietReadingTypesRow Obj( C1.Data.C1DataRow c1DataRow ) 
		{
			if( c1DataRow == null ||
				!c1DataRow.CheckFullRowsetName( "ds_athlete_diets", "AthleteDietReadingTypes" ))
				return null;

			return new AthleteDietReadingTypesRow( c1DataRow );
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return ( _c1DataRow );
			}
		}
		public static string TableViewName 
		{
			get
			{
				return( "AthleteDietReadingTypes" );
			}
		}
		/// <summary>
		/// Seven columns, indices 0 through 6. AthleteDietStageKey at column 2 is a separate value
		/// from the parent link that GetAthleteDietStagesRow follows by relation name.
		/// </summary>
		public int AthleteDietReadingTypeKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 0 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 0, value ); 
			}
		}
		public bool IsAthleteDietReadingTypeKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 0 )); 
		}
		public void SetAthleteDietReadingTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 0 ); 
		}
		public static string FieldNameAthleteDietReadingTypeKey 
		{
			get
			{
				return( "AthleteDietReadingTypeKey" );
			}
		}
		public int ReadingTypeUOMKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 1 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 1, value ); 
			}
		}
		public bool IsReadingTypeUOMKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 1 )); 
		}
		public void SetReadingTypeUOMKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 1 ); 
		}
		public static string FieldNameReadingTypeUOMKey 
		{
			get
			{
				return( "ReadingTypeUOMKey" );
			}
		}
		public int AthleteDietStageKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 2 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 2, value ); 
			}
		}
		public bool IsAthleteDietStageKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 2 )); 
		}
		public void SetAthleteDietStageKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 2 ); 
		}
		public static string FieldNameAthleteDietStageKey 
		{
			get
			{
				return( "AthleteDietStageKey" );
			}
		}
		public System.DateTime DietStageDate 
		{
			get
			{
				return ( (System.DateTime) _c1DataRow.GetFieldValueNotNull( 3 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 3, value ); 
			}
		}
		public bool IsDietStageDateNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 3 )); 
		}
		public void SetDietStageDateNull()
		{
			_c1DataRow.SetFieldValueNull( 3 ); 
		}
		public static string FieldNameDietStageDate 
		{
			get
			{
				return( "DietStageDate" );
			}
		}
		/// <summary>
		/// Column 4. Unboxing to float needs the stored value to be a boxed float; a boxed double
		/// throws InvalidCastException, so the column's type in the dataset must be single
		/// precision.
		/// </summary>
		public float DietStageReading 
		{
			get
			{
				return ( (float) _c1DataRow.GetFieldValueNotNull( 4 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 4, value ); 
			}
		}
		public bool IsDietStageReadingNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 4 )); 
		}
		public void SetDietStageReadingNull()
		{
			_c1DataRow.SetFieldValueNull( 4 ); 
		}
		public static string FieldNameDietStageReading 
		{
			get
			{
				return( "DietStageReading" );
			}
		}
		/// <summary>
		/// Column 5, an int key. No navigation method in this class follows it, so callers resolve
		/// it themselves, for example against Ath_DietReadingTimingRow.DietReadingTimingKey.
		/// </summary>
		public int DietReadingTimingKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 5 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 5, value ); 
			}
		}
		public bool IsDietReadingTimingKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 5 )); 
		}
		public void SetDietReadingTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 5 ); 
		}
		public static string FieldNameDietReadingTimingKey 
		{
			get
			{
				return( "DietReadingTimingKey" );
			}
		}
		/// <summary>
		/// Column 6, the last column here. The index differs from ActiveFlag in
		/// AthleteDietStagesRow, which is column 5.
		/// </summary>
		public bool ActiveFlag 
		{
			get
			{
				return ( (bool) _c1DataRow.GetFieldValueNotNull( 6 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 6, value ); 
			}
		}
		public bool IsActiveFlagNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 6 )); 
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull( 6 ); 
		}
		public static string FieldNameActiveFlag 
		{
			get
			{
				return( "ActiveFlag" );
			}
		}

		//    Utility methods:

		public AthleteDietStagesRow GetAthleteDietStagesRow()
		{
			// Walks up to the owning stage, the inverse of GetAthleteDietReadingTypesRows. The
			// result is null when no parent matches.
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow( 
				"AthleteDietStages - AthleteDietReadingTypes" );

			return ( parentRow == null ? null : new AthleteDietStagesRow( parentRow ) ); 
		}
	}

	// ***************************************************************
	/// <summary>
	/// Class for working with a typed row in Ath_dietstages.
	/// </summary>

	public class Ath_dietstagesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_dietstagesRow( C1.Data.C1DataRow c1DataRow ) 
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Accepts only Ath_dietstages rows. No method in this file returns this wrapper, so Obj is
		/// the only way to get one from outside.
		/// </summary>
		public static Ath_dietstagesRow Obj( C1.Data.C1DataRow c1DataRow ) 
		{
			if( c1DataRow == null ||
				!c1DataRow.CheckFullRowsetName( "ds_athlete_diets", "Ath_dietstages" ))
				return null;

			return new Ath_dietstagesRow( c1DataRow );
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return ( _c1DataRow );
			}
		}
		public static string TableViewName 
		{
			get
			{
				return( "Ath_dietstages" );
			}
		}
		/// <summary>
		/// Four columns, indices 0 through 3, with no relation navigation in this class.
		/// </summary>
		public int DietStageKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 0 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 0, value ); 
			}
		}
		public bool IsDietStageKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 0 )); 
		}
		public void SetDietStageKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 0 ); 
		}
		public static string FieldNameDietStageKey 
		{
			get
			{
				return( "DietStageKey" );
			}
		}
		public int DietKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 1 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 1, value ); 
			}
		}
		public bool IsDietKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 1 )); 
		}
		public void SetDietKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 1 ); 
		}
		public static string FieldNameDietKey 
		{
			get
			{
				return( "DietKey" );
			}
		}
		/// <summary>
		/// The property name uses an underscore, while FieldNameDiet_Stage returns "Diet Stage"
		/// with a space; lookups by name must use the spaced form.
		/// </summary>
		public string Diet_Stage 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 2 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 2, value ); 
			}
		}
		public bool IsDiet_StageNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 2 )); 
		}
		public void SetDiet_StageNull()
		{
			_c1DataRow.SetFieldValueNull( 2 ); 
		}
		public static string FieldNameDiet_Stage 
		{
			get
			{
				return( "Diet Stage" );
			}
		}
		/// <summary>
		/// Column 3, unboxed to int.
		/// </summary>
		public int StageNo 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 3 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 3, value ); 
			}
		}
		public bool IsStageNoNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 3 )); 
		}
		public void SetStageNoNull()
		{
			_c1DataRow.SetFieldValueNull( 3 ); 
		}
		public static string FieldNameStageNo 
		{
			get
			{
				return( "StageNo" );
			}
		}
	}

	// ***************************************************************
	/// <summary>
	/// Class for working with a typed row in Ath_dietstage_info.
	/// </summary>

	public class Ath_dietstage_infoRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_dietstage_infoRow( C1.Data.C1DataRow c1DataRow ) 
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Guard against any table other than Ath_dietstage_info. Rows reached through
		/// GetAth_dietstage_infoRows skip this check.
		/// </summary>
		public static Ath_dietstage_infoRow Obj( C1.Data.C1DataRow c1DataRow ) 
		{
			if( c1DataRow == null ||
				!c1DataRow.CheckFullRowsetName( "ds_athlete_diets", "Ath_dietstage_info" ))
				return null;

			return new Ath_dietstage_infoRow( c1DataRow );
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return ( _c1DataRow );
			}
		}
		public static string TableViewName 
		{
			get
			{
				return( "Ath_dietstage_info" );
			}
		}
		/// <summary>
		/// Five columns. The last four share names with Ath_dietstagesRow, but the order differs.
		/// </summary>
		public int AthleteDietStageKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 0 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 0, value ); 
			}
		}
		public bool IsAthleteDietStageKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 0 )); 
		}
		public void SetAthleteDietStageKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 0 ); 
		}
		public static string FieldNameAthleteDietStageKey 
		{
			get
			{
				return( "AthleteDietStageKey" );
			}
		}
		public int DietStageKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 1 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 1, value ); 
			}
		}
		public bool IsDietStageKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 1 )); 
		}
		public void SetDietStageKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 1 ); 
		}
		public static string FieldNameDietStageKey 
		{
			get
			{
				return( "DietStageKey" );
			}
		}
		/// <summary>
		/// Column 2, the spaced column name "Diet Stage", which is the same name and index as in
		/// Ath_dietstagesRow.
		/// </summary>
		public string Diet_Stage 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 2 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 2, value ); 
			}
		}
		public bool IsDiet_StageNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 2 )); 
		}
		public void SetDiet_StageNull()
		{
			_c1DataRow.SetFieldValueNull( 2 ); 
		}
		public static string FieldNameDiet_Stage 
		{
			get
			{
				return( "Diet Stage" );
			}
		}
		public int StageNo 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 3 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 3, value ); 
			}
		}
		public bool IsStageNoNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 3 )); 
		}
		public void SetStageNoNull()
		{
			_c1DataRow.SetFieldValueNull( 3 ); 
		}
		public static string FieldNameStageNo 
		{
			get
			{
				return( "StageNo" );
			}
		}
		/// <summary>
		/// DietKey is column 4 here but column 1 in Ath_dietstagesRow. Indices are per table, so
		/// code copied between the two classes must change the index, or it will read the wrong
		/// column or fail the cast.
		/// </summary>
		public int DietKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 4 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 4, value ); 
			}
		}
		public bool IsDietKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 4 )); 
		}
		public void SetDietKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 4 ); 
		}
		public static string FieldNameDietKey 
		{
			get
			{
				return( "DietKey" );
			}
		}

		//    Utility methods:

		public AthleteDietStagesRow GetAthleteDietStagesRow()
		{
			// Returns the AthleteDietStages parent through the relation that
			// GetAth_dietstage_infoRows follows downward. The result is null when no parent
			// matches.
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow( 
				"AthleteDietStages - Ath_dietstage_info" );

			return ( parentRow == null ? null : new AthleteDietStagesRow( parentRow ) ); 
		}
	}

	// ***************************************************************
	/// <summary>
	/// Class for working with a typed row in Ath_DietReadingTiming.
	/// </summary>

	public class Ath_DietReadingTimingRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_DietReadingTimingRow( C1.Data.C1DataRow c1DataRow ) 
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Only Ath_DietReadingTiming rows pass; this class has no navigation methods, so outside
		/// code wraps rows through here.
		/// </summary>
		public static Ath_DietReadingTimingRow Obj( C1.Data.C1DataRow c1DataRow ) 
		{
			if( c1DataRow == null ||
				!c1DataRow.CheckFullRowsetName( "ds_athlete_diets", "Ath_DietReadingTiming" ))
				return null;

			return new Ath_DietReadingTimingRow( c1DataRow );
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return ( _c1DataRow );
			}
		}
		public static string TableViewName 
		{
			get
			{
				return( "Ath_DietReadingTiming" );
			}
		}
		/// <summary>
		/// Column 0, the key that AthleteDietReadingTypesRow.DietReadingTimingKey holds as a plain
		/// int.
		/// </summary>
		public int DietReadingTimingKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 0 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 0, value ); 
			}
		}
		public bool IsDietReadingTimingKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 0 )); 
		}
		public void SetDietReadingTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 0 ); 
		}
		public static string FieldNameDietReadingTimingKey 
		{
			get
			{
				return( "DietReadingTimingKey" );
			}
		}
		/// <summary>
		/// Column 1, the last of two columns. The string cast throws if another type is stored.
		/// </summary>
		public string DietReadingTimingDesc 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 1 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 1, value ); 
			}
		}
		public bool IsDietReadingTimingDescNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 1 )); 
		}
		public void SetDietReadingTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull( 1 ); 
		}
		public static string FieldNameDietReadingTimingDesc 
		{
			get
			{
				return( "DietReadingTimingDesc" );
			}
		}
	}

	// ***************************************************************
	/// <summary>
	/// Class for working with a typed row in AthleteReadingPlans.
	/// </summary>

	public class AthleteReadingPlansRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal AthleteReadingPlansRow( C1.Data.C1DataRow c1DataRow ) 
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Same guard against AthleteReadingPlans. Rows from GetAthleteReadingPlansRows are wrapped
		/// without it.
		/// </summary>
		public static AthleteReadingPlansRow Obj( C1.Data.C1DataRow c1DataRow ) 
		{
			if( c1DataRow == null ||
				!c1DataRow.CheckFullRowsetName( "ds_athlete_diets", "AthleteReadingPlans" ))
				return null;

			return new AthleteReadingPlansRow( c1DataRow );
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return ( _c1DataRow );
			}
		}
		public static string TableViewName 
		{
			get
			{
				return( "AthleteReadingPlans" );
			}
		}
		/// <summary>
		/// Five columns, indices 0 through 4, in the order of the properties below.
		/// </summary>
		public int AthleteReadingPlanKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 0 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 0, value ); 
			}
		}
		public bool IsAthleteReadingPlanKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 0 )); 
		}
		public void SetAthleteReadingPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 0 ); 
		}
		public static string FieldNameAthleteReadingPlanKey 
		{
			get
			{
				return( "AthleteReadingPlanKey" );
			}
		}
		public int ReadingPlanKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 1 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 1, value ); 
			}
		}
		public bool IsReadingPlanKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 1 )); 
		}
		public void SetReadingPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 1 ); 
		}
		public static string FieldNameReadingPlanKey 
		{
			get
			{
				return( "ReadingPlanKey" );
			}
		}
		/// <summary>
		/// AthleteKey is column 2 in this table, unlike column 0 in Ath_AthleteInfoRow and column 1
		/// in AthleteDietStagesRow.
		/// </summary>
		public int AthleteKey 
		{
			get
			{
				return ( (int) _c1DataRow.GetFieldValueNotNull( 2 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 2, value ); 
			}
		}
		public bool IsAthleteKeyNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 2 )); 
		}
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull( 2 ); 
		}
		public static string FieldNameAthleteKey 
		{
			get
			{
				return( "AthleteKey" );
			}
		}
		/// <summary>
		/// Column 3, unboxed to bool. Check IsActiveFlagNull first when the flag may be unset.
		/// </summary>
		public bool ActiveFlag 
		{
			get
			{
				return ( (bool) _c1DataRow.GetFieldValueNotNull( 3 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 3, value ); 
			}
		}
		public bool IsActiveFlagNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 3 )); 
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull( 3 ); 
		}
		public static string FieldNameActiveFlag 
		{
			get
			{
				return( "ActiveFlag" );
			}
		}
		/// <summary>
		/// Column 4, a string. Set it to null through SetNotesNull rather than reading an empty
		/// column, since the getter's cast expects a stored value.
		/// </summary>
		public string Notes 
		{
			get
			{
				return ( (string) _c1DataRow.GetFieldValueNotNull( 4 )); 
			}
			set
			{
				_c1DataRow.SetFieldValue( 4, value ); 
			}
		}
		public bool IsNotesNull()
		{
			return ( _c1DataRow.IsFieldValueNull( 4 )); 
		}
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull( 4 ); 
		}
		public static string FieldNameNotes 
		{
			get
			{
				return( "Notes" );
			}
		}

		//    Utility methods:

		public Ath_AthleteInfoRow GetAth_AthleteInfoRow()
		{
			// Returns the athlete owning this plan, the inverse of GetAthleteReadingPlansRows on
			// Ath_AthleteInfoRow. The result is null when no parent matches.
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow( 
				"Ath_AthleteInfo - AthleteReadingPlans" );

			return ( parentRow == null ? null : new Ath_AthleteInfoRow( parentRow ) ); 
		}
	}
}
