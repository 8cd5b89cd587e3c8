using System;
using System.Data;
using C1.Data;
namespace lanlalin.DataObjects.ds_WOplans
{
	/// <summary>
	/// Strongly-typed wrapper class that wraps <see cref="C1.Data.C1DataRow"/> in a custom type. 
	/// </summary>
	public class WOplanTimingRow
	{
        /// <summary>
        /// The wrapped row, accessed by column position within the WOplanTiming view.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
		// Creates a new wrapper class.
		internal WOplanTimingRow(C1.Data.C1DataRow dataRow)
		{
			// No rowset check is made; this is used by the relation navigation in WOPlansRow and
			// WOplan_InfoRow.
			this._c1DataRow = dataRow;
		}
		
		/// <summary>
		/// Wrap <see cref="C1.Data.C1DataRow"/> in a custom type.
		/// </summary>
		/// <param name="dataRow">The <see cref="C1.Data.C1DataRow"/> to wrap.</param>
		public static WOplanTimingRow Obj(C1.Data.C1DataRow dataRow)
		{
			// Returns null for a null row or a row from a different rowset.
			if (dataRow == null || !dataRow.CheckFullRowsetName("ds_WOplans", "WOplanTiming")) return null;
			return new WOplanTimingRow(dataRow);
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
		/// TableView name - "WOplanTiming".
		/// </summary>
		public static string TableViewName 
		{ 
			get
			{ 
				return "WOplanTiming";
			} 
		}		
			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WOplanTimingKey
		{
			get
			{
				// This key is what WOplan_Info rows point back to through their own
				// WOplanTimingKey column.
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
		public bool IsWOplanTimingKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOplanTimingKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the field - "WOplanTimingKey".
		/// </summary>
		public static string FieldNameWOplanTimingKey
		{
			get { return "WOplanTimingKey"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WOplanKey
		{
			get
			{
				// This is the plan key that ties the row to its parent through the "WOPlans -
				// WOplanTiming" relation. Its name is spelled WOplanKey here but WOPlankey in
				// WOPlansRow.
				return (int)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWOplanKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOplanKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the field - "WOplanKey".
		/// </summary>
		public static string FieldNameWOplanKey
		{
			get { return "WOplanKey"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int DayNbr
		{
			get
			{
				// The unbox needs a boxed Int32; check IsDayNbrNull first for rows without a day.
				return (int)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsDayNbrNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetDayNbrNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the field - "DayNbr".
		/// </summary>
		public static string FieldNameDayNbr
		{
			get { return "DayNbr"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 50
		/// </summary>
		public string Notes
		{
			get
			{
				// Fixed-length ANSI field with a length of 50, so the text may come back padded.
				return (string)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsNotesNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetNotesNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the field - "Notes".
		/// </summary>
		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WorkoutTimingKey
		{
			get
			{
				// This refers to a WOpl_Timing row by key; there is no navigation method for it.
				return (int)this._c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWorkoutTimingKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWorkoutTimingKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Name of the field - "WorkoutTimingKey".
		/// </summary>
		public static string FieldNameWorkoutTimingKey
		{
			get { return "WorkoutTimingKey"; }
		}			
		/// <summary>
		/// DbType = Boolean
		/// DotNetType = Boolean
		/// MaxLength = 1
		/// </summary>
		public bool ActiveFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Name of the field - "ActiveFlag".
		/// </summary>
		public static string FieldNameActiveFlag
		{
			get { return "ActiveFlag"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WeekPatternKey
		{
			get
			{
				// This refers to a WOpl_Pattern row by key; there is no navigation method for it.
				return (int)this._c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWeekPatternKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWeekPatternKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Name of the field - "WeekPatternKey".
		/// </summary>
		public static string FieldNameWeekPatternKey
		{
			get { return "WeekPatternKey"; }
		}	

			
		/// <summary>
		/// Return parent row.
		/// </summary>
		public WOPlansRow GetWOPlansRow() 
		{
			// Returns null when there is no parent plan row.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOPlans - WOplanTiming");
			return row != null ? new WOPlansRow(row) : null;
		}

		/// <summary>
		/// Return child rows in parent-child relationship.
		/// </summary>
		public WOplan_InfoRow[] GetWOplan_InfoRows() 
		{
			// The relation name must match the schema exactly. With no info rows the result is an
			// empty array, not null.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOplanTiming - WOplan_Info");
			int count = rows.Length;
			WOplan_InfoRow[] objs = new WOplan_InfoRow[count]; 
			for(int i=0; i<count; ++i)
			{
				objs[i] = new WOplan_InfoRow(rows[i]);
			}
			return objs;
		}

		/// <summary>
		/// Return relation name.
		/// </summary>
		public static string RelationNameWOplanTiming___WOplan_Info 
		{ 
			get { return "WOplanTiming - WOplan_Info"; } 
		}

			
		/// <summary>
		/// Return child rows in parent-child relationship.
		/// </summary>
		public WOPlanExercisesRow[] GetWOPlanExercisesRows() 
		{
			// Returns an empty array when this timing row has no exercises.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOplanTiming - WOPlanExercises");
			int count = rows.Length;
			WOPlanExercisesRow[] objs = new WOPlanExercisesRow[count]; 
			for(int i=0; i<count; ++i)
			{
				objs[i] = new WOPlanExercisesRow(rows[i]);
			}
			return objs;
		}

		/// <summary>
		/// Return relation name.
		/// </summary>
		public static string RelationNameWOplanTiming___WOPlanExercises 
		{ 
			// Same string as used in GetWOPlanExercisesRows; keep the two in step.
			get { return "WOplanTiming - WOPlanExercises"; } 
		}

	}
}
