using System;
using System.Data;
using C1.Data;
namespace lanlalin.DataObjects.ds_WOplans
{
	/// <summary>
	/// Strongly-typed wrapper class that wraps <see cref="C1.Data.C1DataRow"/> in a custom type. 
	/// </summary>
	public class WOpl_WorkoutTypesRow
	{
        /// <summary>
        /// The wrapped row, accessed by column position within the WOpl_WorkoutTypes view.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
		// Creates a new wrapper class.
		internal WOpl_WorkoutTypesRow(C1.Data.C1DataRow dataRow)
		{
			this._c1DataRow = dataRow;
		}
		
		/// <summary>
		/// Wrap <see cref="C1.Data.C1DataRow"/> in a custom type.
		/// </summary>
		/// <param name="dataRow">The <see cref="C1.Data.C1DataRow"/> to wrap.</param>
		public static WOpl_WorkoutTypesRow Obj(C1.Data.C1DataRow dataRow)
		{
			// Returns null for a null row or a row from a different rowset.
			if (dataRow == null || !dataRow.CheckFullRowsetName("ds_WOplans", "WOpl_WorkoutTypes")) return null;
			return new WOpl_WorkoutTypesRow(dataRow);
		}

		/// <summary>
		/// <see cref="C1.Data.C1DataRow"/>
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}

		/// <summary>
		/// TableView name - "WOpl_WorkoutTypes".
		/// </summary>
		public static string TableViewName 
		{ 
			get
			{ 
				return "WOpl_WorkoutTypes";
			} 
		}		
			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WorkoutTypeKey
		{
			get
			{
				// This is the key that WOPlans rows store in their WorkoutTypeKey column.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWorkoutTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWorkoutTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the field - "WorkoutTypeKey".
		/// </summary>
		public static string FieldNameWorkoutTypeKey
		{
			get { return "WorkoutTypeKey"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 50
		/// </summary>
		public string Workout_Type
		{
			get
			{
				// The column is named "Workout Type" with a space. The property uses an underscore
				// only because a C# identifier cannot hold a space.
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWorkout_TypeNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWorkout_TypeNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the field - "Workout Type".
		/// </summary>
		public static string FieldNameWorkout_Type
		{
			// Use this exact string, with the space, in any lookup by column name; "Workout_Type"
			// will not match.
			get { return "Workout Type"; }
		}	

	}
}
