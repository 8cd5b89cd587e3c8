/*
 * Wraps a row of the Sports rowset, exposing its key, description and active flag by column
 * position, each with a null test, a null setter and a name constant. It is the top of the
 * relations shown: it has no parent lookup and navigates down to its SportPlans and SportTraining
 * children.
 */
using System.Data;
using C1.Data;
using System.Xml.Schema;

namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong datatype DataRow class.
	/// </summary>
	public class SportsRow
	{
		/// <exclude/>
		private C1DataRow _c1DataRow;

		internal SportsRow(C1.Data.C1DataRow c1row)
		{
			_c1DataRow = c1row;
		}

		public static SportsRow Obj(C1.Data.C1DataRow row)
		{
			// A null row or a row from another rowset gives null rather than a wrapper, so the
			// result must be checked.
			if (row == null || !row.CheckFullRowsetName("", "Sports"))
				return null;	// the C1DataRow does not belong to this typed data
			return new SportsRow(row);
		}

		public C1.Data.C1DataRow Row 
		{ 
			get { return _c1DataRow; } 
		}

		public static string TableName 
		{ 
			get { return "Sports"; } 
		}

		public int SportKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSportKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(0); 
		}

		public void SetSportKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSportKey
		{
			get { return "SportKey"; }
		}

		public string SportDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSportDescNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(1); 
		}

		public void SetSportDescNull() 
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSportDesc
		{
			get { return "SportDesc"; }
		}

		public bool ActiveFlag
		{
			// Unboxes to bool, so a non-bool value throws InvalidCastException.
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsActiveFlagNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(2); 
		}

		public void SetActiveFlagNull() 
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameActiveFlag
		{
			get { return "ActiveFlag"; }
		}

		public SportPlansRow[] GetSportPlansRows()
		{
			// Wraps each child plan in order. The returned array matches GetChildRows in length
			// and order.
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSports___SportPlans);
			int length = rows.Length;
			SportPlansRow[] typedRows = new SportPlansRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportPlansRow(rows[i]);
			}
			return typedRows;
		}

		/// <summary>
		/// SportsRow owns this constant, and SportPlansRow.GetSportsRow uses it for the upward
		/// lookup. Both directions break together if it is renamed.
		/// </summary>
		public static string RelationNameSports___SportPlans
		{ 
			get { return "Sports - SportPlans"; } 
		}

		public SportTrainingRow[] GetSportTrainingRows()
		{
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSports___SportTraining);
			int length = rows.Length;
			SportTrainingRow[] typedRows = new SportTrainingRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportTrainingRow(rows[i]);
			}
			return typedRows;
		}

		public static string RelationNameSports___SportTraining
		{ 
			get { return "Sports - SportTraining"; } 
		}
	}
}
