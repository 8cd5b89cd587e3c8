using System;
using System.Data;
using C1.Data;
namespace lanlalin.DataObjects.ds_WOplans
{
	/// <summary>
	/// Strongly-typed wrapper class that wraps <see cref="C1.Data.C1DataRow"/> in a custom type. 
	/// </summary>
	public class WOpl_IntensitiesRow
	{
        /// <summary>
        /// The wrapped row, accessed by column position within the WOpl_Intensities view.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
		// Creates a new wrapper class.
		internal WOpl_IntensitiesRow(C1.Data.C1DataRow dataRow)
		{
			this._c1DataRow = dataRow;
		}
		
		/// <summary>
		/// Wrap <see cref="C1.Data.C1DataRow"/> in a custom type.
		/// </summary>
		/// <param name="dataRow">The <see cref="C1.Data.C1DataRow"/> to wrap.</param>
		public static WOpl_IntensitiesRow Obj(C1.Data.C1DataRow dataRow)
		{
			// Returns null for a null row or a row from a different rowset.
			if (dataRow == null || !dataRow.CheckFullRowsetName("ds_WOplans", "WOpl_Intensities")) return null;
			return new WOpl_IntensitiesRow(dataRow);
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
		/// TableView name - "WOpl_Intensities".
		/// </summary>
		public static string TableViewName 
		{ 
			get
			{ 
				return "WOpl_Intensities";
			} 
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
				// This is the key that WOplanSets rows store in their IntensityKey column.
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
		public bool IsIntensityKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetIntensityKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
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
		/// MaxLength = 50
		/// </summary>
		public string Intensity
		{
			get
			{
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
		public bool IsIntensityNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetIntensityNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Name of the field - "Intensity".
		/// </summary>
		public static string FieldNameIntensity
		{
			get { return "Intensity"; }
		}			
		/// <summary>
		/// DbType = Int16
		/// DotNetType = Int16
		/// MaxLength = 2
		/// </summary>
		public short SeqNo
		{
			get
			{
				// The field is Int16, so the value must be unboxed as short. Unboxing it straight
				// to int would throw InvalidCastException, even though short widens to int.
				return (short)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				// The value is boxed as Int16, matching the column's declared type.
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		/// <summary>
		/// Check if the value of the field is DBNull.
		/// </summary>
		public bool IsSeqNoNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		/// <summary>
		/// Set the value of this field to DBNull.
		/// </summary>
		public void SetSeqNoNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Name of the field - "SeqNo".
		/// </summary>
		public static string FieldNameSeqNo
		{
			get { return "SeqNo"; }
		}	

	}
}
