using System;
using System.Data;

namespace dl_athletes.DataObjects
{
	/// <summary>
	/// Typed DataRow wrapper for the 'AthleteSportPlans' C1DataTable.
	/// </summary>
	/// <remarks>
	/// This class was auto-generated and should not be modified.
	/// </remarks>
	public class AthleteSportPlansRow
	{
		#region Member Variables ..................................................

		/// <summary>
		/// The wrapper holds only this row reference; values always live in the row.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		#endregion
		#region Constructors ......................................................

		internal AthleteSportPlansRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Static factory method which returns null if the underlying datarow
		/// is null (which can happen in the case of outer joins).
		/// </summary>
		public static AthleteSportPlansRow Obj(C1.Data.C1DataRow row)
		{
			// Rows from any other rowset give null, so the fixed offsets below never read another
			// table's columns through this factory.
			if ((row == null) || (!row.CheckFullRowsetName("", "AthleteSportPlans")))
				return null;
			else
				return new AthleteSportPlansRow(row);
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
			get {return "AthleteSportPlans";}
		}
		#endregion
		#region AthleteSportPlanKey:Int32(0:10) ...................................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteSportPlanKey', Type: 'Int32', Offset: '0'.
		/// </summary>
		public Int32 AthleteSportPlanKey
		{
			get
			{
				// Offset 0 is the plan's own key. AthleteKey at offset 1 is the link back to the
				// athlete.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'AthleteSportPlanKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public bool IsAthleteSportPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets DataRow field to null: 'AthleteSportPlanKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public void SetAthleteSportPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the field name: 'AthleteSportPlanKey'
		/// </summary>
		public static string FieldNameAthleteSportPlanKey {get {return "AthleteSportPlanKey";}}
		#endregion
		#region AthleteKey:Int32(1:10) ............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteKey', Type: 'Int32', Offset: '1'.
		/// </summary>
		public Int32 AthleteKey
		{
			get
			{
				// The stored value must be a boxed Int32 for the unboxing cast to succeed. Check
				// IsAthleteKeyNull first when the link may be unset.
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
		#region SportPlanKey:Int32(2:10) ..........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'SportPlanKey', Type: 'Int32', Offset: '2'.
		/// </summary>
		public Int32 SportPlanKey
		{
			get
			{
				// SportPlanKey is stored as a plain Int32. No navigator to a sport plan row is
				// provided in this class.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'SportPlanKey' Type: 'Int32', Offset: '2'.
		/// </summary>
		public bool IsSportPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets DataRow field to null: 'SportPlanKey' Type: 'Int32', Offset: '2'.
		/// </summary>
		public void SetSportPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the field name: 'SportPlanKey'
		/// </summary>
		public static string FieldNameSportPlanKey {get {return "SportPlanKey";}}
		#endregion
		#region ActiveFlag:Boolean(3:5) ...........................................

		/// <summary>
		/// Typed accessor for DataRow field: 'ActiveFlag', Type: 'Boolean', Offset: '3'.
		/// </summary>
		public Boolean ActiveFlag
		{
			get
			{
				// The stored value must be a bool; a null field has to be tested with
				// IsActiveFlagNull before reading.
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
		#region Relation 'Athletes - AthleteSportPlans' ...........................

		/// <summary>
		/// Navigates to the 'AthletesRow' object related to this 'AthleteSportPlansRow' object.
		/// </summary>
		/// <returns>
		/// To avoid NullReferenceException, check for null return value.
		/// </returns>
		public AthletesRow GetAthletesRow()
		{
			// Only the "Athletes - AthleteSportPlans" relation is followed here. Null is returned
			// when the parent cannot be found, so check the result before use.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Athletes - AthleteSportPlans");
			if (row == null)
				return null;
			else
				return new AthletesRow(row);
		}
		#endregion
	}
}
