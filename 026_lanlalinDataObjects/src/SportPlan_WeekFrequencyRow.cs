/*
 * Wraps a row of the SportPlan_WeekFrequency rowset with typed access to its two columns: a key at
 * position 0 and a description at position 1. Each column has a null test, a null setter and a
 * column-name constant. Obj refuses foreign rows, and no navigation methods exist.
 */
using System.Data;
using C1.Data;
using System.Xml.Schema;

namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong datatype DataRow class.
	/// </summary>
	public class SportPlan_WeekFrequencyRow
	{
		/// <exclude/>
		private C1DataRow _c1DataRow;

		internal SportPlan_WeekFrequencyRow(C1.Data.C1DataRow c1row)
		{
			_c1DataRow = c1row;
		}

		public static SportPlan_WeekFrequencyRow Obj(C1.Data.C1DataRow row)
		{
			// Returns null both for a null row and for a row whose rowset is not
			// SportPlan_WeekFrequency, so the result must be tested before use.
			if (row == null || !row.CheckFullRowsetName("", "SportPlan_WeekFrequency"))
				return null;	// the C1DataRow does not belong to this typed data
			return new SportPlan_WeekFrequencyRow(row);
		}

		public C1.Data.C1DataRow Row 
		{ 
			get { return _c1DataRow; } 
		}

		public static string TableName 
		{ 
			get { return "SportPlan_WeekFrequency"; } 
		}

		public int WeekFrequencyKey
		{
			// Reads by position 0 and unboxes to int; a value of another type throws
			// InvalidCastException.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsWeekFrequencyKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(0); 
		}

		public void SetWeekFrequencyKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameWeekFrequencyKey
		{
			get { return "WeekFrequencyKey"; }
		}

		public string WeekFrequencyDesc
		{
			// The cast throws InvalidCastException when the stored value is not a string. Test
			// IsWeekFrequencyDescNull first when null is possible.
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsWeekFrequencyDescNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(1); 
		}

		public void SetWeekFrequencyDescNull() 
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameWeekFrequencyDesc
		{
			get { return "WeekFrequencyDesc"; }
		}
	}
}
