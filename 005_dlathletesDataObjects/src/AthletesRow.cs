using System;
using System.Data;

namespace dl_athletes.DataObjects
{
	/// <summary>
	/// Typed DataRow wrapper for the 'Athletes' C1DataTable.
	/// </summary>
	/// <remarks>
	/// This class was auto-generated and should not be modified.
	/// </remarks>
	public class AthletesRow
	{
		#region Member Variables ..................................................

		/// <summary>
		/// The wrapper holds no data of its own. Every read and write goes straight to this row, so
		/// changes show up in any other wrapper or view over the same row.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		#endregion
		#region Constructors ......................................................

		/// <summary>
		/// The constructor is internal and does no checks. Relation navigators in this namespace
		/// pass it rows taken from a known relation, so the table has already been fixed by the
		/// relation name.
		/// </summary>
		internal AthletesRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Static factory method which returns null if the underlying datarow
		/// is null (which can happen in the case of outer joins).
		/// </summary>
		public static AthletesRow Obj(C1.Data.C1DataRow row)
		{
			// Besides null, a row from any other rowset is turned away here. Without that check
			// the fixed column offsets below would read fields of a different table. The first
			// argument of CheckFullRowsetName is passed empty, and only the table name is compared
			// against the value here.
			if ((row == null) || (!row.CheckFullRowsetName("", "Athletes")))
				return null;
			else
				return new AthletesRow(row);
		}
		#endregion
		#region Access To Underlying DataRow ......................................

		/// <summary>
		/// This property gives you access to the underlying data row.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			// Writing through this row bypasses the typed accessors, so column types are not
			// enforced there.
			get {return _c1DataRow;}
		}
		#endregion
		#region TableName

		/// <summary>
		/// Name of the underlying data table
		/// </summary>
		public static string TableName
		{
			// This name must match the one checked in Obj; renaming one without the other makes
			// Obj return null for every row.
			get {return "Athletes";}
		}
		#endregion
		#region AthleteKey:Int32(0:10) ............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteKey', Type: 'Int32', Offset: '0'.
		/// </summary>
		public Int32 AthleteKey
		{
			get
			{
				// Fields are read by position, not by name, so offset 0 must stay the AthleteKey
				// column. The cast unboxes, so the stored value must be a boxed Int32 exactly; any
				// other numeric type throws InvalidCastException. Call IsAthleteKeyNull first when
				// the column may hold null, because the getter itself makes no null check.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'AthleteKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public bool IsAthleteKeyNull()
		{
			// Use this before reading any value-type field; Int32, Boolean, DateTime and Single
			// properties have no way to return null.
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets DataRow field to null: 'AthleteKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the field name: 'AthleteKey'
		/// </summary>
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		#endregion
		#region AthleteName:String(1:50) ..........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteName', Type: 'String', Offset: '1'.
		/// </summary>
		public String AthleteName
		{
			get
			{
				// A string cast accepts null, but the value still passes through
				// GetFieldValueNotNull. Test IsAthleteNameNull rather than comparing the result
				// with null.
				return (String)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'AthleteName' Type: 'String', Offset: '1'.
		/// </summary>
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets DataRow field to null: 'AthleteName' Type: 'String', Offset: '1'.
		/// </summary>
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the field name: 'AthleteName'
		/// </summary>
		public static string FieldNameAthleteName {get {return "AthleteName";}}
		#endregion
		#region AthleteActiveFlag:Boolean(2:5) ....................................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteActiveFlag', Type: 'Boolean', Offset: '2'.
		/// </summary>
		public Boolean AthleteActiveFlag
		{
			get
			{
				// Unboxing to Boolean requires a stored bool. A stored bit value of another type,
				// such as an integer, throws InvalidCastException here.
				return (Boolean)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'AthleteActiveFlag' Type: 'Boolean', Offset: '2'.
		/// </summary>
		public bool IsAthleteActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets DataRow field to null: 'AthleteActiveFlag' Type: 'Boolean', Offset: '2'.
		/// </summary>
		public void SetAthleteActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the field name: 'AthleteActiveFlag'
		/// </summary>
		public static string FieldNameAthleteActiveFlag {get {return "AthleteActiveFlag";}}
		#endregion
		#region SexKey:Int32(3:10) ................................................

		/// <summary>
		/// Typed accessor for DataRow field: 'SexKey', Type: 'Int32', Offset: '3'.
		/// </summary>
		public Int32 SexKey
		{
			get
			{
				// SexKey, BodyTypeKey, BodyTypeEKey, UserKey and BloodTypeKey are plain Int32
				// fields. Only UOMClassKey takes part in a relation navigated from this class.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'SexKey' Type: 'Int32', Offset: '3'.
		/// </summary>
		public bool IsSexKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets DataRow field to null: 'SexKey' Type: 'Int32', Offset: '3'.
		/// </summary>
		public void SetSexKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns the field name: 'SexKey'
		/// </summary>
		public static string FieldNameSexKey {get {return "SexKey";}}
		#endregion
		#region BodyTypeKey:Int32(4:10) ...........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'BodyTypeKey', Type: 'Int32', Offset: '4'.
		/// </summary>
		public Int32 BodyTypeKey
		{
			get
			{
				return (Int32)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set {_c1DataRow.SetFieldValue(4, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'BodyTypeKey' Type: 'Int32', Offset: '4'.
		/// </summary>
		public bool IsBodyTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets DataRow field to null: 'BodyTypeKey' Type: 'Int32', Offset: '4'.
		/// </summary>
		public void SetBodyTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns the field name: 'BodyTypeKey'
		/// </summary>
		public static string FieldNameBodyTypeKey {get {return "BodyTypeKey";}}
		#endregion
		#region DOB:DateTime(5:8) .................................................

		/// <summary>
		/// Typed accessor for DataRow field: 'DOB', Type: 'DateTime', Offset: '5'.
		/// </summary>
		public DateTime DOB
		{
			get
			{
				// The DateTime is returned as stored; no time zone or kind conversion happens in
				// this accessor.
				return (DateTime)(_c1DataRow.GetFieldValueNotNull(5));
			}
			set {_c1DataRow.SetFieldValue(5, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'DOB' Type: 'DateTime', Offset: '5'.
		/// </summary>
		public bool IsDOBNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		/// <summary>
		/// Sets DataRow field to null: 'DOB' Type: 'DateTime', Offset: '5'.
		/// </summary>
		public void SetDOBNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns the field name: 'DOB'
		/// </summary>
		public static string FieldNameDOB {get {return "DOB";}}
		#endregion
		#region UOMClassKey:Int32(6:10) ...........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'UOMClassKey', Type: 'Int32', Offset: '6'.
		/// </summary>
		public Int32 UOMClassKey
		{
			get
			{
				// UOMClassKey is the column that links this row to its unit-of-measure class.
				// Changing it alters what the parent navigators return once the data set resolves
				// the relation again.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(6));
			}
			set {_c1DataRow.SetFieldValue(6, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'UOMClassKey' Type: 'Int32', Offset: '6'.
		/// </summary>
		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		/// <summary>
		/// Sets DataRow field to null: 'UOMClassKey' Type: 'Int32', Offset: '6'.
		/// </summary>
		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Returns the field name: 'UOMClassKey'
		/// </summary>
		public static string FieldNameUOMClassKey {get {return "UOMClassKey";}}
		#endregion
		#region BodyTypeEKey:Int32(7:10) ..........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'BodyTypeEKey', Type: 'Int32', Offset: '7'.
		/// </summary>
		public Int32 BodyTypeEKey
		{
			get
			{
				return (Int32)(_c1DataRow.GetFieldValueNotNull(7));
			}
			set {_c1DataRow.SetFieldValue(7, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'BodyTypeEKey' Type: 'Int32', Offset: '7'.
		/// </summary>
		public bool IsBodyTypeEKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		/// <summary>
		/// Sets DataRow field to null: 'BodyTypeEKey' Type: 'Int32', Offset: '7'.
		/// </summary>
		public void SetBodyTypeEKeyNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		/// <summary>
		/// Returns the field name: 'BodyTypeEKey'
		/// </summary>
		public static string FieldNameBodyTypeEKey {get {return "BodyTypeEKey";}}
		#endregion
		#region UserKey:Int32(8:10) ...............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'UserKey', Type: 'Int32', Offset: '8'.
		/// </summary>
		public Int32 UserKey
		{
			get
			{
				return (Int32)(_c1DataRow.GetFieldValueNotNull(8));
			}
			set {_c1DataRow.SetFieldValue(8, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'UserKey' Type: 'Int32', Offset: '8'.
		/// </summary>
		public bool IsUserKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		/// <summary>
		/// Sets DataRow field to null: 'UserKey' Type: 'Int32', Offset: '8'.
		/// </summary>
		public void SetUserKeyNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		/// <summary>
		/// Returns the field name: 'UserKey'
		/// </summary>
		public static string FieldNameUserKey {get {return "UserKey";}}
		#endregion
		#region DefaultFlag:Boolean(9:5) ..........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'DefaultFlag', Type: 'Boolean', Offset: '9'.
		/// </summary>
		public Boolean DefaultFlag
		{
			get
			{
				return (Boolean)(_c1DataRow.GetFieldValueNotNull(9));
			}
			set {_c1DataRow.SetFieldValue(9, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'DefaultFlag' Type: 'Boolean', Offset: '9'.
		/// </summary>
		public bool IsDefaultFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		/// <summary>
		/// Sets DataRow field to null: 'DefaultFlag' Type: 'Boolean', Offset: '9'.
		/// </summary>
		public void SetDefaultFlagNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		/// <summary>
		/// Returns the field name: 'DefaultFlag'
		/// </summary>
		public static string FieldNameDefaultFlag {get {return "DefaultFlag";}}
		#endregion
		#region BloodTypeKey:Int32(10:10) .........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'BloodTypeKey', Type: 'Int32', Offset: '10'.
		/// </summary>
		public Int32 BloodTypeKey
		{
			get
			{
				return (Int32)(_c1DataRow.GetFieldValueNotNull(10));
			}
			set {_c1DataRow.SetFieldValue(10, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'BloodTypeKey' Type: 'Int32', Offset: '10'.
		/// </summary>
		public bool IsBloodTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}

		/// <summary>
		/// Sets DataRow field to null: 'BloodTypeKey' Type: 'Int32', Offset: '10'.
		/// </summary>
		public void SetBloodTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		/// <summary>
		/// Returns the field name: 'BloodTypeKey'
		/// </summary>
		public static string FieldNameBloodTypeKey {get {return "BloodTypeKey";}}
		#endregion
		#region Relation 'Ath_UOMclasses - Athletes' ..............................

		/// <summary>
		/// Navigates to the 'Ath_UOMclassesRow' object related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// To avoid NullReferenceException, check for null return value.
		/// </returns>
		public Ath_UOMclassesRow GetAth_UOMclassesRow()
		{
			// This relation name differs from the one used by GetUOMClassesRow below. The two
			// navigators follow separate relations and may return different parents, so don't
			// merge them. The string must match the relation name in the schema exactly, spaces
			// and hyphen included.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Ath_UOMclasses - Athletes");
			// A null parent, for example an unset key or a missing class row, gives null rather
			// than an exception.
			if (row == null)
				return null;
			else
				return new Ath_UOMclassesRow(row);
		}
		#endregion
		#region Relation 'Athletes___AthleteActivityPlans' ........................

		/// <summary>
		/// Navigates to the 'AthleteActivityPlansRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteActivityPlansRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteActivityPlansRow[] GetAthleteActivityPlansRows()
		{
			// Relation names use " - " with spaces, while the RelationName... property names spell
			// the same join with three underscores. Match the string, not the property name.
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteActivityPlans");
			// An athlete with no child rows gives an empty array, never null, so callers can loop
			// without a null check.
			int rowCount = rows.Length;
			// A new array is built on every call. Edits to the array do not affect the table, but
			// edits through its elements do change the underlying rows.
			AthleteActivityPlansRow[] objs = new AthleteActivityPlansRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteActivityPlansRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteActivityPlans'
		/// </summary>
		public static string RelationNameAthletes___AthleteActivityPlans {get {return "Athletes - AthleteActivityPlans";}}
		#endregion
		#region Relation 'Athletes___AthleteAllergies' ............................

		/// <summary>
		/// Navigates to the 'AthleteAllergiesRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteAllergiesRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteAllergiesRow[] GetAthleteAllergiesRows()
		{
			// Each child relation follows the same pattern. Only the relation string and the
			// wrapper type differ, and both must name the same child table.
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteAllergies");
			int rowCount = rows.Length;
			AthleteAllergiesRow[] objs = new AthleteAllergiesRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteAllergiesRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteAllergies'
		/// </summary>
		public static string RelationNameAthletes___AthleteAllergies {get {return "Athletes - AthleteAllergies";}}
		#endregion
		#region Relation 'Athletes___AthleteConditionPlans' .......................

		/// <summary>
		/// Navigates to the 'AthleteConditionPlansRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteConditionPlansRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteConditionPlansRow[] GetAthleteConditionPlansRows()
		{
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteConditionPlans");
			int rowCount = rows.Length;
			AthleteConditionPlansRow[] objs = new AthleteConditionPlansRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteConditionPlansRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteConditionPlans'
		/// </summary>
		public static string RelationNameAthletes___AthleteConditionPlans {get {return "Athletes - AthleteConditionPlans";}}
		#endregion
		#region Relation 'Athletes___AthleteDietStages' ...........................

		/// <summary>
		/// Navigates to the 'AthleteDietStagesRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteDietStagesRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteDietStagesRow[] GetAthleteDietStagesRows()
		{
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteDietStages");
			int rowCount = rows.Length;
			AthleteDietStagesRow[] objs = new AthleteDietStagesRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteDietStagesRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteDietStages'
		/// </summary>
		public static string RelationNameAthletes___AthleteDietStages {get {return "Athletes - AthleteDietStages";}}
		#endregion
		#region Relation 'Athletes___AthleteImages' ...............................

		/// <summary>
		/// Navigates to the 'AthleteImagesRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteImagesRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteImagesRow[] GetAthleteImagesRows()
		{
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteImages");
			int rowCount = rows.Length;
			AthleteImagesRow[] objs = new AthleteImagesRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteImagesRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteImages'
		/// </summary>
		public static string RelationNameAthletes___AthleteImages {get {return "Athletes - AthleteImages";}}
		#endregion
		#region Relation 'Athletes___AthleteMealPlans' ............................

		/// <summary>
		/// Navigates to the 'AthleteMealPlansRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteMealPlansRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteMealPlansRow[] GetAthleteMealPlansRows()
		{
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteMealPlans");
			int rowCount = rows.Length;
			AthleteMealPlansRow[] objs = new AthleteMealPlansRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteMealPlansRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteMealPlans'
		/// </summary>
		public static string RelationNameAthletes___AthleteMealPlans {get {return "Athletes - AthleteMealPlans";}}
		#endregion
		#region Relation 'Athletes___AthleteReadingPlans' .........................

		/// <summary>
		/// Navigates to the 'AthleteReadingPlansRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteReadingPlansRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteReadingPlansRow[] GetAthleteReadingPlansRows()
		{
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteReadingPlans");
			int rowCount = rows.Length;
			AthleteReadingPlansRow[] objs = new AthleteReadingPlansRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteReadingPlansRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteReadingPlans'
		/// </summary>
		public static string RelationNameAthletes___AthleteReadingPlans {get {return "Athletes - AthleteReadingPlans";}}
		#endregion
		#region Relation 'Athletes___AthleteSportPlans' ...........................

		/// <summary>
		/// Navigates to the 'AthleteSportPlansRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteSportPlansRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteSportPlansRow[] GetAthleteSportPlansRows()
		{
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteSportPlans");
			int rowCount = rows.Length;
			AthleteSportPlansRow[] objs = new AthleteSportPlansRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteSportPlansRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteSportPlans'
		/// </summary>
		public static string RelationNameAthletes___AthleteSportPlans {get {return "Athletes - AthleteSportPlans";}}
		#endregion
		#region Relation 'Athletes___AthleteSupplementPlans' .......................

		/// <summary>
		/// Navigates to the 'AthleteSupplementPlansRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteSupplementPlansRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteSupplementPlansRow[] GetAthleteSupplementPlansRows()
		{
			// Supplement plan children are wrapped without the table check that Obj makes; the
			// relation name alone fixes their type.
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteSupplementPlans");
			int rowCount = rows.Length;
			AthleteSupplementPlansRow[] objs = new AthleteSupplementPlansRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteSupplementPlansRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteSupplementPlans'
		/// </summary>
		public static string RelationNameAthletes___AthleteSupplementPlans {get {return "Athletes - AthleteSupplementPlans";}}
		#endregion
		#region Relation 'Athletes___ExerciseWorkDistance' ........................

		/// <summary>
		/// Navigates to the 'ExerciseWorkDistanceRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'ExerciseWorkDistanceRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public ExerciseWorkDistanceRow[] GetExerciseWorkDistanceRows()
		{
			// Distance rows reached here share this athlete's key through the named relation.
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - ExerciseWorkDistance");
			int rowCount = rows.Length;
			ExerciseWorkDistanceRow[] objs = new ExerciseWorkDistanceRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new ExerciseWorkDistanceRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - ExerciseWorkDistance'
		/// </summary>
		public static string RelationNameAthletes___ExerciseWorkDistance {get {return "Athletes - ExerciseWorkDistance";}}
		#endregion
		#region Relation 'Athletes___TestGroupSubjects' ...........................

		/// <summary>
		/// Navigates to the 'TestGroupSubjectsRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'TestGroupSubjectsRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public TestGroupSubjectsRow[] GetTestGroupSubjectsRows()
		{
			// Test group subjects are the rows linking this athlete to study test groups.
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - TestGroupSubjects");
			int rowCount = rows.Length;
			TestGroupSubjectsRow[] objs = new TestGroupSubjectsRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new TestGroupSubjectsRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - TestGroupSubjects'
		/// </summary>
		public static string RelationNameAthletes___TestGroupSubjects {get {return "Athletes - TestGroupSubjects";}}
		#endregion
		#region Relation 'Athletes___AthleteJournal' ...............................

		/// <summary>
		/// Navigates to the 'AthleteJournalRow' objects related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// Const array of 'AthleteJournalRow' objects. To avoid NullReferenceException, 
		/// check the Length property of the returned object.
		/// </returns>
		public AthleteJournalRow[] GetAthleteJournalRows()
		{
			// Journal entries are reached through the "Athletes - AthleteJournal" relation.
			C1.Data.C1DataRow [] rows = _c1DataRow.GetChildRows("Athletes - AthleteJournal");
			int rowCount = rows.Length;
			AthleteJournalRow[] objs = new AthleteJournalRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				objs[i] = new AthleteJournalRow(rows[i]);
			return objs;
		}

		/// <summary>
		/// Returns the relation name: 'Athletes - AthleteJournal'
		/// </summary>
		public static string RelationNameAthletes___AthleteJournal {get {return "Athletes - AthleteJournal";}}
		#endregion
		#region Relation 'UOMClasses - Athletes' ..................................

		/// <summary>
		/// Navigates to the 'UOMClassesRow' object related to this 'AthletesRow' object.
		/// </summary>
		/// <returns>
		/// To avoid NullReferenceException, check for null return value.
		/// </returns>
		public UOMClassesRow GetUOMClassesRow()
		{
			// This navigator follows the "UOMClasses - Athletes" relation and mirrors
			// UOMClassesRow.GetAthletesRows, which walks the same relation in the other direction.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("UOMClasses - Athletes");
			if (row == null)
				return null;
			else
				return new UOMClassesRow(row);
		}
		#endregion
	}
}
