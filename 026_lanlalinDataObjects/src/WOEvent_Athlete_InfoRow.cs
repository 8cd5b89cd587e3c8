/*
 * Exposes a WOEvent_Athlete_Info row through typed properties over a wrapped C1DataRow. At
 * ordinals 0 to 4 it holds a test group subject key, the athlete name, the test group name, the
 * group start date and the study name. Obj checks the rowset before wrapping. The two Get...Rows
 * methods follow relations from this row to its WOEvents and WOEvent_PlanTiming children and wrap
 * each child with that class's internal constructor. The static name properties let other code
 * refer to columns and relations by string.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects
{
	public class WOEvent_Athlete_InfoRow
	{
		private C1DataRow _c1DataRow;
		internal WOEvent_Athlete_InfoRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		public static WOEvent_Athlete_InfoRow Obj(C1DataRow row)
		{
			// Rows of any other rowset, or a null row, produce null instead of a wrapper.
			return row == null || !row.CheckFullRowsetName("", "WOEvent_Athlete_Info") ? null : new WOEvent_Athlete_InfoRow(row);
		}

		public C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}

		public static string TableName
		{
			get
			{
				return "WOEvent_Athlete_Info";
			}
		}
		
		public int TestGroupSubjectKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsTestGroupSubjectKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetTestGroupSubjectKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameTestGroupSubjectKey
		{
			get
			{
				return "TestGroupSubjectKey";
			}
		}
		
		public string AthleteName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(1);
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

		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		
		public string TestGroupName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsTestGroupNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetTestGroupNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameTestGroupName
		{
			get
			{
				return "TestGroupName";
			}
		}
		
		public System.DateTime Group_Start_Date
		{
			get
			{
				// The cast requires the column to hold a boxed DateTime; a null column must be
				// detected with IsGroup_Start_DateNull before reading.
				return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsGroup_Start_DateNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetGroup_Start_DateNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameGroup_Start_Date
		{
			get
			{
				// The column name contains spaces, so it differs from the property name.
				// Name-based lookups must use this string, not Group_Start_Date.
				return "Group Start Date";
			}
		}
		
		public string StudyName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsStudyNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetStudyNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameStudyName
		{
			get
			{
				return "StudyName";
			}
		}
		
		public WOEventsRow[] GetWOEventsRows()
		{
			// Each relation method reads its child rows once and wraps them in order; zero
			// children give a zero-length array.
			C1DataRow[] rows0 = _c1DataRow.GetChildRows("WOEvent_Athlete_Info - WOEvents");
			int len0 = rows0.Length;
			WOEventsRow[] retRows0 = new WOEventsRow[len0];
			for(int i0=0; i0<len0; i0++)
				retRows0[i0] = new WOEventsRow(rows0[i0]);
			return retRows0;
		}

		public static string RelationNameWOEvent_Athlete_Info___WOEvents
		{
			get
			{
				return "WOEvent_Athlete_Info - WOEvents";
			}

		}
		public WOEvent_PlanTimingRow[] GetWOEvent_PlanTimingRows()
		{
			// This literal must stay equal to
			// RelationNameWOEvent_Athlete_Info___WOEvent_PlanTiming.
			C1DataRow[] rows0 = _c1DataRow.GetChildRows("WOEvent_Athlete_Info - WOEvent_PlanTiming");
			int len0 = rows0.Length;
			WOEvent_PlanTimingRow[] retRows0 = new WOEvent_PlanTimingRow[len0];
			for(int i0=0; i0<len0; i0++)
				retRows0[i0] = new WOEvent_PlanTimingRow(rows0[i0]);
			return retRows0;
		}

		public static string RelationNameWOEvent_Athlete_Info___WOEvent_PlanTiming
		{
			get
			{
				return "WOEvent_Athlete_Info - WOEvent_PlanTiming";
			}

		}
	}
}
