using System;
using System.Data;

namespace dl_athletes.DataObjects
{
	/// <summary>
	/// Typed DataRow wrapper for the 'AthleteSupplementPlans' C1DataTable.
	/// </summary>
	/// <remarks>
	/// This class was auto-generated and should not be modified.
	/// </remarks>
	public class AthleteSupplementPlansRow
	{
		#region Member Variables ..................................................

		/// <summary>
		/// This wrapper holds only the row reference and no copy of its values.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		#endregion
		#region Constructors ......................................................

		internal AthleteSupplementPlansRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Static factory method which returns null if the underlying datarow
		/// is null (which can happen in the case of outer joins).
		/// </summary>
		public static AthleteSupplementPlansRow Obj(C1.Data.C1DataRow row)
		{
			// A row is accepted only when it belongs to "AthleteSupplementPlans"; null and foreign
			// rows give null.
			if ((row == null) || (!row.CheckFullRowsetName("", "AthleteSupplementPlans")))
				return null;
			else
				return new AthleteSupplementPlansRow(row);
		}
		#endregion
		#region Access To Underlying DataRow ......................................

		/// <summary>
		/// This property gives you access to the underlying data row.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		#endregion
		#region TableName

		/// <summary>
		/// Name of the underlying data table
		/// </summary>
		public static string TableName
		{
			get {return "AthleteSupplementPlans";}
		}
		#endregion
		#region AthleteSupplementPlanKey:Int32(0:10) ..............................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteSupplementPlanKey', Type: 'Int32', Offset: '0'.
		/// </summary>
		public Int32 AthleteSupplementPlanKey
		{
			get
			{
				// Offset 0 is this table's own key. Its field order differs from AthletesRow, so
				// offsets cannot be copied between classes.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'AthleteSupplementPlanKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public bool IsAthleteSupplementPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets DataRow field to null: 'AthleteSupplementPlanKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public void SetAthleteSupplementPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the field name: 'AthleteSupplementPlanKey'
		/// </summary>
		public static string FieldNameAthleteSupplementPlanKey {get {return "AthleteSupplementPlanKey";}}
		#endregion
		#region AthleteKey:Int32(1:10) ............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteKey', Type: 'Int32', Offset: '1'.
		/// </summary>
		public Int32 AthleteKey
		{
			get
			{
				// The value links to AthletesRow.AthleteKey through the relation used by
				// GetAthletesRow.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'AthleteKey' Type: 'Int32', Offset: '1'.
		/// </summary>
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets DataRow field to null: 'AthleteKey' Type: 'Int32', Offset: '1'.
		/// </summary>
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the field name: 'AthleteKey'
		/// </summary>
		public static string FieldNameAthleteKey {get {return "AthleteKey";}}
		#endregion
		#region SupplementPlanKey:Int32(2:10) .....................................

		/// <summary>
		/// Typed accessor for DataRow field: 'SupplementPlanKey', Type: 'Int32', Offset: '2'.
		/// </summary>
		public Int32 SupplementPlanKey
		{
			get
			{
				// The supplement plan key is held as an Int32 only; nothing in this class resolves
				// it to a row.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'SupplementPlanKey' Type: 'Int32', Offset: '2'.
		/// </summary>
		public bool IsSupplementPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets DataRow field to null: 'SupplementPlanKey' Type: 'Int32', Offset: '2'.
		/// </summary>
		public void SetSupplementPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the field name: 'SupplementPlanKey'
		/// </summary>
		public static string FieldNameSupplementPlanKey {get {return "SupplementPlanKey";}}
		#endregion
		#region ActiveFlag:Boolean(3:5) ...........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'ActiveFlag', Type: 'Boolean', Offset: '3'.
		/// </summary>
		public Boolean ActiveFlag
		{
			get
			{
				// Read IsActiveFlagNull first when the flag may be unset, since the getter cannot
				// return null for a Boolean.
				return (Boolean)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'ActiveFlag' Type: 'Boolean', Offset: '3'.
		/// </summary>
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets DataRow field to null: 'ActiveFlag' Type: 'Boolean', Offset: '3'.
		/// </summary>
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns the field name: 'ActiveFlag'
		/// </summary>
		public static string FieldNameActiveFlag {get {return "ActiveFlag";}}
		#endregion
		#region Notes:String(4:4000) ..............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'Notes', Type: 'String', Offset: '4'.
		/// </summary>
		public String Notes
		{
			get
			{
				// Notes may hold long text. Test IsNotesNull instead of comparing the returned
				// string with null or with an empty string.
				return (String)(_c1DataRow.GetFieldValueNotNull(4));
			}
			// Assigning null through this setter is not the same documented path as SetNotesNull;
			// use SetNotesNull to clear the field.
			set {_c1DataRow.SetFieldValue(4, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'Notes' Type: 'String', Offset: '4'.
		/// </summary>
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets DataRow field to null: 'Notes' Type: 'String', Offset: '4'.
		/// </summary>
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns the field name: 'Notes'
		/// </summary>
		public static string FieldNameNotes {get {return "Notes";}}
		#endregion
		#region Relation 'Athletes - AthleteSupplementPlans' ......................

		/// <summary>
		/// Navigates to the 'AthletesRow' object related to this 'AthleteSupplementPlansRow' object.
		/// </summary>
		/// <returns>
		/// To avoid NullReferenceException, check for null return value.
		/// </returns>
		public AthletesRow GetAthletesRow()
		{
			// The parent athlete is found by relation name; a missing athlete gives null.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Athletes - AthleteSupplementPlans");
			if (row == null)
				return null;
			else
				return new AthletesRow(row);
		}
		#endregion
	}
}
