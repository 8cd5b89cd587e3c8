using System;
using System.Data;
using C1.Data;
namespace lanlalin.DataObjects.ds_WOplans
{
	/// <summary>
	/// Strongly-typed wrapper class that wraps <see cref="C1.Data.C1DataRow"/> in a custom type. 
	/// </summary>
	public class WOPlansRow
	{
        /// <summary>
        /// The wrapped row. Every accessor in this class reads and writes it by column position,
        /// not by name.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
		// Creates a new wrapper class.
		internal WOPlansRow(C1.Data.C1DataRow dataRow)
		{
			// No rowset check is made here. Callers inside the assembly must pass a row of the
			// WOPlans table view.
			this._c1DataRow = dataRow;
		}
		
		/// <summary>
		/// Wrap <see cref="C1.Data.C1DataRow"/> in a custom type.
		/// </summary>
		/// <param name="dataRow">The <see cref="C1.Data.C1DataRow"/> to wrap.</param>
		public static WOPlansRow Obj(C1.Data.C1DataRow dataRow)
		{
			// Returns null rather than throwing when the row is null or belongs to another rowset.
			// Callers must therefore null-check the result.
			if (dataRow == null || !dataRow.CheckFullRowsetName("ds_WOplans", "WOPlans")) return null;
			return new WOPlansRow(dataRow);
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
		/// TableView name - "WOPlans".
		/// </summary>
		public static string TableViewName 
		{ 
			get
			{ 
				// Must match the table view name used in the rowset check in Obj.
				return "WOPlans";
			} 
		}		
			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WOPlankey
		{
			get
			{
				// Index 0 must stay in step with the column order of the WOPlans view, since every
				// accessor below is positional. The unbox to int needs the stored value to be a
				// boxed Int32; any other boxed numeric type throws InvalidCastException.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				// Writes through the library row, so any change tracking the library keeps applies
				// to this write.
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWOPlankeyNull()
		{
			// Use this before reading WOPlankey, because the typed getter has no value to return
			// for DBNull.
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOPlankeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the field - "WOPlankey".
		/// </summary>
		public static string FieldNameWOPlankey
		{
			get { return "WOPlankey"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 100
		/// </summary>
		public string WOPlanTitle
		{
			get
			{
				// The field is fixed-length ANSI with a length of 100, so stored text may come
				// back padded to that length.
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
		public bool IsWOPlanTitleNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOPlanTitleNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the field - "WOPlanTitle".
		/// </summary>
		public static string FieldNameWOPlanTitle
		{
			get { return "WOPlanTitle"; }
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
				// The unbox to bool needs the stored value to be a boxed Boolean.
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
		public int WorkoutTypeKey
		{
			get
			{
				// This holds the key of a workout type row, but the dataset shown defines no
				// relation for it, so there is no navigation method to that parent.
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
		public bool IsWorkoutTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWorkoutTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the field - "WorkoutTypeKey".
		/// </summary>
		public static string FieldNameWorkoutTypeKey
		{
			get { return "WorkoutTypeKey"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WOPlanDuration
		{
			get
			{
				// Index 4 is positional like the others; inserting a column before it would
				// silently shift this to another field.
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
		public bool IsWOPlanDurationNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOPlanDurationNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Name of the field - "WOPlanDuration".
		/// </summary>
		public static string FieldNameWOPlanDuration
		{
			get { return "WOPlanDuration"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 100
		/// </summary>
		public string WOPlanDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWOPlanDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOPlanDescNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Name of the field - "WOPlanDesc".
		/// </summary>
		public static string FieldNameWOPlanDesc
		{
			get { return "WOPlanDesc"; }
		}			
		/// <summary>
		/// DbType = DateTime
		/// DotNetType = DateTime
		/// MaxLength = 8
		/// </summary>
		public System.DateTime CreationDate
		{
			get
			{
				// The unbox needs a boxed DateTime; check IsCreationDateNull first for rows
				// without a date.
				return (System.DateTime)this._c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsCreationDateNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetCreationDateNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Name of the field - "CreationDate".
		/// </summary>
		public static string FieldNameCreationDate
		{
			get { return "CreationDate"; }
		}			
		/// <summary>
		/// DbType = Int32
		/// DotNetType = Int32
		/// MaxLength = 4
		/// </summary>
		public int WeekFrequencyKey
		{
			get
			{
				// This holds a week frequency key, with no relation navigation offered from this
				// class.
				return (int)this._c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				this._c1DataRow.SetFieldValue(7, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWeekFrequencyKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(7);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWeekFrequencyKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(7);
		}

		/// <summary>
		/// Name of the field - "WeekFrequencyKey".
		/// </summary>
		public static string FieldNameWeekFrequencyKey
		{
			get { return "WeekFrequencyKey"; }
		}	

			
		/// <summary>
		/// Return child rows in parent-child relationship.
		/// </summary>
		public WOplanTimingRow[] GetWOplanTimingRows() 
		{
			// The relation name must match the dataset schema exactly, including the spaces around
			// the hyphen. A mismatch makes the lookup fail at run time, not at compile time.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOPlans - WOplanTiming");
			// When the plan has no timing rows, the result is an empty array, never null, so
			// callers can loop over it without a check.
			int count = rows.Length;
			WOplanTimingRow[] objs = new WOplanTimingRow[count]; 
			for(int i=0; i<count; ++i)
			{
				// Uses the internal constructor because the rows come from a known relation, so
				// the rowset check in Obj is skipped.
				objs[i] = new WOplanTimingRow(rows[i]);
			}
			return objs;
		}

		/// <summary>
		/// Return relation name.
		/// </summary>
		public static string RelationNameWOPlans___WOplanTiming 
		{ 
			// Same string as used in GetWOplanTimingRows; keep the two in step.
			get { return "WOPlans - WOplanTiming"; } 
		}

			
		/// <summary>
		/// Return child rows in parent-child relationship.
		/// </summary>
		public WOpl_PatternRow[] GetWOpl_PatternRows() 
		{
			// The relation name must match the schema exactly; an empty result means there are no
			// pattern rows.
			C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("WOPlans - WOpl_Pattern");
			int count = rows.Length;
			WOpl_PatternRow[] objs = new WOpl_PatternRow[count]; 
			for(int i=0; i<count; ++i)
			{
				objs[i] = new WOpl_PatternRow(rows[i]);
			}
			return objs;
		}

		/// <summary>
		/// Return relation name.
		/// </summary>
		public static string RelationNameWOPlans___WOpl_Pattern 
		{ 
			// Same string as used in GetWOpl_PatternRows; keep the two in step.
			get { return "WOPlans - WOpl_Pattern"; } 
		}

	}
}
