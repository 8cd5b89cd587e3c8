using System;
using System.Data;
using C1.Data;
namespace lanlalin.DataObjects.ds_WOplans
{
	/// <summary>
	/// Strongly-typed wrapper class that wraps <see cref="C1.Data.C1DataRow"/> in a custom type. 
	/// </summary>
	public class WOplan_InfoRow
	{
        /// <summary>
        /// The wrapped row, accessed by column position within the WOplan_Info view.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
		// Creates a new wrapper class.
		internal WOplan_InfoRow(C1.Data.C1DataRow dataRow)
		{
			this._c1DataRow = dataRow;
		}
		
		/// <summary>
		/// Wrap <see cref="C1.Data.C1DataRow"/> in a custom type.
		/// </summary>
		/// <param name="dataRow">The <see cref="C1.Data.C1DataRow"/> to wrap.</param>
		public static WOplan_InfoRow Obj(C1.Data.C1DataRow dataRow)
		{
			// Returns null for a null row or a row from a different rowset.
			if (dataRow == null || !dataRow.CheckFullRowsetName("ds_WOplans", "WOplan_Info")) return null;
			return new WOplan_InfoRow(dataRow);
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
		/// TableView name - "WOplan_Info".
		/// </summary>
		public static string TableViewName 
		{ 
			get
			{ 
				return "WOplan_Info";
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
				// Column 0 is the link to the parent WOplanTiming row through the "WOplanTiming -
				// WOplan_Info" relation.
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
		/// DbType = AnsiStringFixedLength
		/// DotNetType = String
		/// MaxLength = 100
		/// </summary>
		public string WOplan_Desc
		{
			get
			{
				// Fixed-length ANSI field with a length of 100.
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
		public bool IsWOplan_DescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetWOplan_DescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the field - "WOplan Desc".
		/// </summary>
		public static string FieldNameWOplan_Desc
		{
			// The column name contains a space, unlike the property name WOplan_Desc; use this
			// string for any lookup by name.
			get { return "WOplan Desc"; }
		}	

			
		/// <summary>
		/// Return parent row.
		/// </summary>
		public WOplanTimingRow GetWOplanTimingRow() 
		{
			// Returns null when no parent timing row is found.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("WOplanTiming - WOplan_Info");
			return row != null ? new WOplanTimingRow(row) : null;
		}

	}
}
