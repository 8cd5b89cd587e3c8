/*
 * Wraps one Testgrp_Studies row of ds_testgroups with five typed study columns at ordinals 0 to 4,
 * and lists its test groups. GetStudyTestGroupsRows follows the relation whose other end
 * StudyTestGroupsRow.GetTestgrp_StudiesRow uses, so it sits at the top of the chain running from
 * study to test group to subject or supplement in this set. Obj checks the dataset and table name
 * before wrapping.
 */
using System;
using C1.Data;


namespace ixnolix.DataObjects.ds_testgroups
{
	public class Testgrp_StudiesRow
	{
		private C1DataRow _c1DataRow;

		internal Testgrp_StudiesRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static Testgrp_StudiesRow Obj( C1DataRow c1DataRow )
		{
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_testgroups", @"Testgrp_Studies") )
			{
				return null;
			}
			return new Testgrp_StudiesRow(c1DataRow);
		}

		public C1DataRow Row 
		{ 
			get 
			{ 
				return _c1DataRow; 
			}
		}


		public static string TableViewName { get { return @"Testgrp_Studies";}}

		public int StudyKey 
		{ 		
			get 
			{
				// A read by position; the cast needs a stored int and fails otherwise, so check
				// IsStudyKeyNull when the key may be null.
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}
			set 
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsStudyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetStudyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameStudyKey { get { return "StudyKey"; } }

		public string StudyName 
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

		public bool IsStudyNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetStudyNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameStudyName { get { return "StudyName"; } }

		public DateTime StudyStartDate 
		{ 		
			get 
			{
				// Here the start date is at 2, the end date at 3 and the type text at 4.
				// StudResult_studyInfoRow stores the same names at 3, 4 and 2, so these ordinals
				// apply to this rowset only.
				return (DateTime) _c1DataRow.GetFieldValueNotNull(2);
			}
			set 
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsStudyStartDateNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetStudyStartDateNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameStudyStartDate { get { return "StudyStartDate"; } }

		public DateTime StudyEndDate 
		{ 		
			get 
			{
				return (DateTime) _c1DataRow.GetFieldValueNotNull(3);
			}
			set 
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsStudyEndDateNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetStudyEndDateNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameStudyEndDate { get { return "StudyEndDate"; } }

		public string StudyTypeDesc 
		{ 		
			get 
			{
				return (string) _c1DataRow.GetFieldValueNotNull(4);
			}
			set 
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsStudyTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetStudyTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameStudyTypeDesc { get { return "StudyTypeDesc"; } }


		public StudyTestGroupsRow[] GetStudyTestGroupsRows()
		{
			// Each child row in the relation becomes one StudyTestGroupsRow at the same index; for
			// example, a study with two groups gives a two-element array.
			C1DataRow[] relatedRows = _c1DataRow.GetChildRows(@"Testgrp_Studies - StudyTestGroups");
			int len = relatedRows.Length;
			StudyTestGroupsRow[] outVal = new StudyTestGroupsRow[len];
			unchecked
			{
				for(int i = 0; i < len; i++)
				{
					outVal[i] = new StudyTestGroupsRow(relatedRows[i]);
				}
			}
			return outVal;
		}

		/// <summary>
		/// Must match the literal in GetStudyTestGroupsRows and in
		/// StudyTestGroupsRow.GetTestgrp_StudiesRow.
		/// </summary>
		public static string RelationNameTestgrp_Studies___StudyTestGroups { get { return @"Testgrp_Studies - StudyTestGroups"; } }

	}
}
