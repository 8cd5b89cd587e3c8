using System;
using System.Data;
using C1.Data;
namespace lanlalin.DataObjects.ds_WOplans
{
	/// <summary>
	/// Strongly-typed wrapper class that wraps <see cref="C1.Data.C1DataRow"/> in a custom type. 
	/// </summary>
	public class WOpl_TimingRow
	{
        /// <summary>
        /// The wrapped row, accessed by column position within the WOpl_Timing view.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
		// Creates a new wrapper class.
		internal WOpl_TimingRow(C1.Data.C1DataRow dataRow)
		{
			this._c1DataRow = dataRow;
		}
		
		/// <summary>
		/// Wrap <see cref="C1.Data.C1DataRow"/> in a custom type.
		/// </summary>
		/// <param name="dataRow">The <see cref="C1.Data.C1DataRow"/> to wrap.</param>
		public static WOpl_TimingRow Obj(C1.Data.C1DataRow dataRow)
		{
			// Returns null for a null row or a row from a different rowset.
			if (dataRow == null || !dataRow.CheckFullRowsetName("ds_WOplans", "WOpl_Timing")) return null;
			return new WOpl_TimingRow(dataRow);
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
		/// TableView name - "WOpl_Timing".
		/// </summary>
		public static string TableViewName 
		{ 
			get
			{ 
				return "WOpl_Timing";
			} 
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
				// This is the key that WOplanTiming rows store in their WorkoutTimingKey column.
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
		public bool IsWorkoutTimingKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWorkoutTimingKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the field - "WorkoutTimingKey".
		/// </summary>
		public static string FieldNameWorkoutTimingKey
		{
			get { return "WorkoutTimingKey"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 50
		/// </summary>
		public string WorkoutTimingDesc
		{
			get
			{
				// Fixed-length ANSI field with a length of 50; the text read back may be padded.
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
		public bool IsWorkoutTimingDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWorkoutTimingDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the field - "WorkoutTimingDesc".
		/// </summary>
		public static string FieldNameWorkoutTimingDesc
		{
			get { return "WorkoutTimingDesc"; }
		}	

	}
}
