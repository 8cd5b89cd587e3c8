/*
 * Wraps a row of the SportPlan_UOM rowset with typed, position-based access to its two columns: a
 * key at position 0 and a description at position 1. Each column has a null test, a null setter
 * and a name constant. No navigation methods are defined, so related rows must be reached through
 * other classes.
 */
using System.Data;
using C1.Data;
using System.Xml.Schema;

namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong datatype DataRow class.
	/// </summary>
	public class SportPlan_UOMRow
	{
		/// <exclude/>
		private C1DataRow _c1DataRow;

		internal SportPlan_UOMRow(C1.Data.C1DataRow c1row)
		{
			_c1DataRow = c1row;
		}

		public static SportPlan_UOMRow Obj(C1.Data.C1DataRow row)
		{
			// Callers must check for null: a row from another rowset is refused rather than
			// wrapped, and so is a null row.
			if (row == null || !row.CheckFullRowsetName("", "SportPlan_UOM"))
				return null;	// the C1DataRow does not belong to this typed data
			return new SportPlan_UOMRow(row);
		}

		public C1.Data.C1DataRow Row 
		{ 
			get { return _c1DataRow; } 
		}

		public static string TableName 
		{ 
			get { return "SportPlan_UOM"; } 
		}

		public int UOMKey
		{
			// Unboxes to int, so a non-int value throws InvalidCastException.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsUOMKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(0); 
		}

		public void SetUOMKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameUOMKey
		{
			get { return "UOMKey"; }
		}

		public string UOMDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsUOMDescNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(1); 
		}

		public void SetUOMDescNull() 
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameUOMDesc
		{
			get { return "UOMDesc"; }
		}
	}
}
