using System;
using System.Data;
using C1.Data;
namespace lanlalin.DataObjects.ds_WOplans
{
	/// <summary>
	/// Strongly-typed wrapper class that wraps <see cref="C1.Data.C1DataRow"/> in a custom type. 
	/// </summary>
	public class WOpl_PatternRow
	{
        /// <summary>
        /// The wrapped row, accessed by column position within the WOpl_Pattern view.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
		// Creates a new wrapper class.
		internal WOpl_PatternRow(C1.Data.C1DataRow dataRow)
		{
			this._c1DataRow = dataRow;
		}
		
		/// <summary>
		/// Wrap <see cref="C1.Data.C1DataRow"/> in a custom type.
		/// </summary>
		/// <param name="dataRow">The <see cref="C1.Data.C1DataRow"/> to wrap.</param>
		public static WOpl_PatternRow Obj(C1.Data.C1DataRow dataRow)
		{
			// Returns null for a null row or a row from a different rowset.
			if (dataRow == null || !dataRow.CheckFullRowsetName("ds_WOplans", "WOpl_Pattern")) return null;
			return new WOpl_PatternRow(dataRow);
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
		/// TableView name - "WOpl_Pattern".
		/// </summary>
		public static string TableViewName 
		{ 
			get
			{ 
				return "WOpl_Pattern";
			} 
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
				// This is the key that WOplanTiming rows store in their WeekPatternKey column.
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
		public bool IsWeekPatternKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWeekPatternKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Name of the field - "WeekPatternKey".
		/// </summary>
		public static string FieldNameWeekPatternKey
		{
			get { return "WeekPatternKey"; }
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
				// Column 1 links the pattern to its parent plan through the "WOPlans -
				// WOpl_Pattern" relation.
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
		public bool IsWOPlankeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOPlankeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the field - "WOPlankey".
		/// </summary>
		public static string FieldNameWOPlankey
		{
			get { return "WOPlankey"; }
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
				// The pattern row carries a week frequency key and its description side by side,
				// at columns 2 and 3.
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
		public bool IsWeekFrequencyKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWeekFrequencyKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the field - "WeekFrequencyKey".
		/// </summary>
		public static string FieldNameWeekFrequencyKey
		{
			get { return "WeekFrequencyKey"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 50
		/// </summary>
		public string WeekFrequencyDesc
		{
			get
			{
				// Writing here changes only this pattern row, not any WOpl_WeekFrequency row with
				// the same key.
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
		public bool IsWeekFrequencyDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWeekFrequencyDescNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Name of the field - "WeekFrequencyDesc".
		/// </summary>
		public static string FieldNameWeekFrequencyDesc
		{
			get { return "WeekFrequencyDesc"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 50
		/// </summary>
		public string WeekDayDesc
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsWeekDayDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWeekDayDescNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Name of the field - "WeekDayDesc".
		/// </summary>
		public static string FieldNameWeekDayDesc
		{
			get { return "WeekDayDesc"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 50
		/// </summary>
		public string WeekDesc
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
		public bool IsWeekDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWeekDescNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Name of the field - "WeekDesc".
		/// </summary>
		public static string FieldNameWeekDesc
		{
			get { return "WeekDesc"; }
		}			
		/// <summary>
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 50
		/// </summary>
		public string Pattern_Desc
		{
			get
			{
				// Fixed-length ANSI field with a length of 50.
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
		public bool IsPattern_DescNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetPattern_DescNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Name of the field - "Pattern Desc".
		/// </summary>
		public static string FieldNamePattern_Desc
		{
			// The column name contains a space, unlike the property name Pattern_Desc; use this
			// string for any lookup by name.
			get { return "Pattern Desc"; }
		}	

			
		/// <summary>
		/// Return parent row.
		/// </summary>
		public WOPlansRow GetWOPlansRow() 
		{
			// Returns null when no parent plan row is found.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOPlans - WOpl_Pattern");
			return row != null ? new WOPlansRow(row) : null;
		}

	}
}
