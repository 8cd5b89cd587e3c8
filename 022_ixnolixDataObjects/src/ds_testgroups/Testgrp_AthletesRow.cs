/*
 * Wraps one Testgrp_Athletes row of ds_testgroups with typed access to an int key at ordinal 0 and
 * a name at ordinal 1. Obj checks the rowset name, and there are no relation methods.
 */
using C1.Data;


namespace ixnolix.DataObjects.ds_testgroups
{
	public class Testgrp_AthletesRow
	{
		private C1DataRow _c1DataRow;

		internal Testgrp_AthletesRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static Testgrp_AthletesRow Obj( C1DataRow c1DataRow )
		{
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_testgroups", @"Testgrp_Athletes") )
			{
				return null;
			}
			return new Testgrp_AthletesRow(c1DataRow);
		}

		public C1DataRow Row 
		{ 
			get 
			{ 
				return _c1DataRow; 
			}
		}


		public static string TableViewName { get { return @"Testgrp_Athletes";}}

		public int AthleteKey 
		{ 		
			get 
			{
				// TestGroupSubjectsRow carries an AthleteKey column at ordinal 3, but neither
				// class has a method linking to the other, so callers must match the keys
				// themselves.
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}
			set 
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }

		public string AthleteName 
		{ 		
			get 
			{
				return (string) _c1DataRow.GetFieldValueNotNull(1);
			}
			set 
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the name text for ordinal 1 and changes nothing on the row.
		/// </summary>
		public static string FieldNameAthleteName { get { return "AthleteName"; } }

	}
}
