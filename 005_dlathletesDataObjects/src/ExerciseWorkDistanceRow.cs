using System;
using System.Data;

namespace dl_athletes.DataObjects
{
	/// <summary>
	/// Typed DataRow wrapper for the 'ExerciseWorkDistance' C1DataTable.
	/// </summary>
	/// <remarks>
	/// This class was auto-generated and should not be modified.
	/// </remarks>
	public class ExerciseWorkDistanceRow
	{
		#region Member Variables ..................................................

		/// <summary>
		/// Values always live in the wrapped row, never in this object.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		#endregion
		#region Constructors ......................................................

		internal ExerciseWorkDistanceRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Static factory method which returns null if the underlying datarow
		/// is null (which can happen in the case of outer joins).
		/// </summary>
		public static ExerciseWorkDistanceRow Obj(C1.Data.C1DataRow row)
		{
			// A null row or a row of another table gives null, which keeps the offsets below
			// pointing at ExerciseWorkDistance columns.
			if ((row == null) || (!row.CheckFullRowsetName("", "ExerciseWorkDistance")))
				return null;
			else
				return new ExerciseWorkDistanceRow(row);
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
			get {return "ExerciseWorkDistance";}
		}
		#endregion
		#region WorkDistanceKey:Int32(0:10) .......................................

		/// <summary>
		/// Typed accessor for DataRow field: 'WorkDistanceKey', Type: 'Int32', Offset: '0'.
		/// </summary>
		public Int32 WorkDistanceKey
		{
			get
			{
				// Offset 0 is WorkDistanceKey, this table's own key. AthleteKey follows at offset
				// 1.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'WorkDistanceKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public bool IsWorkDistanceKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets DataRow field to null: 'WorkDistanceKey' Type: 'Int32', Offset: '0'.
		/// </summary>
		public void SetWorkDistanceKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the field name: 'WorkDistanceKey'
		/// </summary>
		public static string FieldNameWorkDistanceKey {get {return "WorkDistanceKey";}}
		#endregion
		#region AthleteKey:Int32(1:10) ............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'AthleteKey', Type: 'Int32', Offset: '1'.
		/// </summary>
		public Int32 AthleteKey
		{
			get
			{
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
		#region EquipmentExerciseKey:Int32(2:10) ..................................

		/// <summary>
		/// Typed accessor for DataRow field: 'EquipmentExerciseKey', Type: 'Int32', Offset: '2'.
		/// </summary>
		public Int32 EquipmentExerciseKey
		{
			get
			{
				// EquipmentExerciseKey is a plain Int32. No navigator to an equipment exercise row
				// is provided.
				return (Int32)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'EquipmentExerciseKey' Type: 'Int32', Offset: '2'.
		/// </summary>
		public bool IsEquipmentExerciseKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets DataRow field to null: 'EquipmentExerciseKey' Type: 'Int32', Offset: '2'.
		/// </summary>
		public void SetEquipmentExerciseKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the field name: 'EquipmentExerciseKey'
		/// </summary>
		public static string FieldNameEquipmentExerciseKey {get {return "EquipmentExerciseKey";}}
		#endregion
		#region Distance:Single(3:4) ..............................................

		/// <summary>
		/// Typed accessor for DataRow field: 'Distance', Type: 'Single', Offset: '3'.
		/// </summary>
		public Single Distance
		{
			get
			{
				// The unboxing cast needs a stored Single. A value held as Double or Decimal
				// throws InvalidCastException even when it fits.
				return (Single)(_c1DataRow.GetFieldValueNotNull(3));
			}
			// The value is boxed as a Single, so any precision beyond that type is lost on
			// assignment.
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		/// <summary>
		/// Checks if DataRow field is null: 'Distance' Type: 'Single', Offset: '3'.
		/// </summary>
		public bool IsDistanceNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets DataRow field to null: 'Distance' Type: 'Single', Offset: '3'.
		/// </summary>
		public void SetDistanceNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns the field name: 'Distance'
		/// </summary>
		public static string FieldNameDistance {get {return "Distance";}}
		#endregion
		#region Relation 'Athletes - ExerciseWorkDistance' ........................

		/// <summary>
		/// Navigates to the 'AthletesRow' object related to this 'ExerciseWorkDistanceRow' object.
		/// </summary>
		/// <returns>
		/// To avoid NullReferenceException, check for null return value.
		/// </returns>
		public AthletesRow GetAthletesRow()
		{
			// Null comes back when the relation finds no athlete for this row's AthleteKey.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Athletes - ExerciseWorkDistance");
			if (row == null)
				return null;
			else
				return new AthletesRow(row);
		}
		#endregion
	}
}
