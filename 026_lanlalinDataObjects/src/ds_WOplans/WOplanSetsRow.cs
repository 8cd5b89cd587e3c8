using System;
using System.Data;
using C1.Data;
namespace lanlalin.DataObjects.ds_WOplans
{
	/// <summary>
	/// Strongly-typed wrapper class that wraps <see cref="C1.Data.C1DataRow"/> in a custom type. 
	/// </summary>
	public class WOplanSetsRow
	{
        /// <summary>
        /// The wrapped row. All field access below is by column position within the WOplanSets
        /// view.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
		// Creates a new wrapper class.
		internal WOplanSetsRow(C1.Data.C1DataRow dataRow)
		{
			// No rowset check is made here; callers must pass a WOplanSets row.
			this._c1DataRow = dataRow;
		}
		
		/// <summary>
		/// Wrap <see cref="C1.Data.C1DataRow"/> in a custom type.
		/// </summary>
		/// <param name="dataRow">The <see cref="C1.Data.C1DataRow"/> to wrap.</param>
		public static WOplanSetsRow Obj(C1.Data.C1DataRow dataRow)
		{
			// Returns null for a null row or a row from a different rowset.
			if (dataRow == null || !dataRow.CheckFullRowsetName("ds_WOplans", "WOplanSets")) return null;
			return new WOplanSetsRow(dataRow);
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
		/// TableView name - "WOplanSets".
		/// </summary>
		public static string TableViewName 
		{ 
			get
			{ 
				return "WOplanSets";
			} 
		}		
			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WOPlanSetKey
		{
			get
			{
				// Index 0 must match the first column of the view. The unbox needs a boxed Int32.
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
		public bool IsWOPlanSetKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOPlanSetKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the field - "WOPlanSetKey".
		/// </summary>
		public static string FieldNameWOPlanSetKey
		{
			get { return "WOPlanSetKey"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WOPlanExerciseKey
		{
			get
			{
				// This links the set to its exercise row, the parent reached through
				// GetWOPlanExercisesRow.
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
		public bool IsWOPlanExerciseKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOPlanExerciseKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the field - "WOPlanExerciseKey".
		/// </summary>
		public static string FieldNameWOPlanExerciseKey
		{
			get { return "WOPlanExerciseKey"; }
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
				return (bool)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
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
		public int WOplanSet
		{
			get
			{
				// The property name WOplanSet differs from the class name WOplanSetsRow; it is the
				// value of column 3.
				return (int)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWOplanSetNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOplanSetNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the field - "WOplanSet".
		/// </summary>
		public static string FieldNameWOplanSet
		{
			get { return "WOplanSet"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WOplanRest
		{
			get
			{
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
		public bool IsWOplanRestNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOplanRestNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Name of the field - "WOplanRest".
		/// </summary>
		public static string FieldNameWOplanRest
		{
			get { return "WOplanRest"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int IntensityKey
		{
			get
			{
				// This holds an intensity key; the dataset shown gives no relation from here to
				// WOpl_Intensities.
				return (int)this._c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsIntensityKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetIntensityKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Name of the field - "IntensityKey".
		/// </summary>
		public static string FieldNameIntensityKey
		{
			get { return "IntensityKey"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 100
		/// </summary>
		public string Notes
		{
			get
			{
				// Fixed-length ANSI field with a length of 100; the value read back may carry
				// trailing padding.
				return (string)this._c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsNotesNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetNotesNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Name of the field - "Notes".
		/// </summary>
		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}	

			
		/// <summary>
		/// Return parent row.
		/// </summary>
		public WOPlanExercisesRow GetWOPlanExercisesRow() 
		{
			// The relation name must match the schema exactly, spaces included.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOPlanExercises - WOplanSets");
			// Returns null when the set has no parent exercise row.
			return row != null ? new WOPlanExercisesRow(row) : null;
		}

	}
}
