/*
 * Wraps one row of StudResult_studyInfo in the ds_supplement_result set, giving typed access to
 * five study columns at ordinals 0 to 4 and to its child test-group rows. Obj checks the dataset
 * and table name before wrapping, and every accessor then goes straight to the stored C1DataRow.
 * GetStudResult_testgroupInfoRows follows the named child relation and wraps each child row. The
 * RelationName property returns the same relation name as text.
 */
using System;
using C1.Data;


namespace ixnolix.DataObjects.ds_supplement_result
{
	public class StudResult_studyInfoRow
	{
		private C1DataRow _c1DataRow;

		internal StudResult_studyInfoRow( C1DataRow row )
		{
			_c1DataRow = row;
		}

		public static StudResult_studyInfoRow Obj( C1DataRow c1DataRow )
		{
			// A row from any other rowset is rejected here and null is returned, even if its
			// columns are identical.
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_supplement_result", @"StudResult_studyInfo") )
			{
				return null;
			}
			return new StudResult_studyInfoRow(c1DataRow);
		}

		public C1DataRow Row 
		{ 
			get 
			{ 
				return _c1DataRow; 
			}
		}


		public static string TableViewName { get { return @"StudResult_studyInfo";}}

		public int StudyKey 
		{ 		
			get 
			{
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

		public string StudyTypeDesc 
		{ 		
			get 
			{
				// In this class StudyTypeDesc is at ordinal 2 and the dates are at 3 and 4. The
				// Testgrp_Studies wrapper keeps the same names in another order (start date at 2,
				// type text at 4). Each class's ordinals follow its own rowset, so accessors
				// copied from one class to the other would read the wrong columns.
				return (string) _c1DataRow.GetFieldValueNotNull(2);
			}
			set 
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsStudyTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetStudyTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameStudyTypeDesc { get { return "StudyTypeDesc"; } }

		public DateTime StudyStartDate 
		{ 		
			get 
			{
				// Unboxing to DateTime needs a stored DateTime, so check IsStudyStartDateNull
				// before reading a column that may be empty.
				return (DateTime) _c1DataRow.GetFieldValueNotNull(3);
			}
			set 
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsStudyStartDateNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetStudyStartDateNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameStudyStartDate { get { return "StudyStartDate"; } }

		public DateTime StudyEndDate 
		{ 		
			get 
			{
				return (DateTime) _c1DataRow.GetFieldValueNotNull(4);
			}
			set 
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsStudyEndDateNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetStudyEndDateNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameStudyEndDate { get { return "StudyEndDate"; } }



		public StudResult_testgroupInfoRow[] GetStudResult_testgroupInfoRows()
		{
			// The children keep the order GetChildRows returns them in, and the output array has
			// the same length; for example, two child rows give a two-element array with matching
			// indexes.
			C1DataRow[] relatedRows = _c1DataRow.GetChildRows(@"StudResult_studyInfo - StudResult_testgroupInfo");
			int len = relatedRows.Length;
			StudResult_testgroupInfoRow[] outVal = new StudResult_testgroupInfoRow[len];
			unchecked
			{
				for(int i = 0; i < len; i++)
				{
					outVal[i] = new StudResult_testgroupInfoRow(relatedRows[i]);
				}
			}
			return outVal;
		}

		/// <summary>
		/// Returns the same literal that GetStudResult_testgroupInfoRows uses, so renaming the
		/// relation means changing both strings.
		/// </summary>
		public static string RelationNameStudResult_studyInfo___StudResult_testgroupInfo { get { return @"StudResult_studyInfo - StudResult_testgroupInfo"; } }

	}
}
