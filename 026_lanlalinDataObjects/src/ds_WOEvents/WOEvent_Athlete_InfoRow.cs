/*
 * Wraps one C1DataRow from the WOEvent_Athlete_Info table view and maps its five columns, ordinals
 * 0 to 4, to typed properties. Each column also has a null test, a null setter and a field-name
 * constant. Obj wraps a row only when it belongs to this view. The relationship methods return
 * this row's children in WOEvents and WOEvent_PlanTiming as arrays of typed wrappers.
 */
using System;
using C1.Data;
using System.Text.RegularExpressions;

namespace lanlalin.DataObjects.ds_WOEvents
{
	public class WOEvent_Athlete_InfoRow
	{
		private C1DataRow _c1DataRow;

		/// <summary>
		/// This constructor does no checks; Obj is the path that rejects a null row or a row from
		/// another table view.
		/// </summary>
		internal WOEvent_Athlete_InfoRow(C1DataRow r)
		{
			_c1DataRow = r;
		}

		public static WOEvent_Athlete_InfoRow Obj(C1DataRow r)
		{
			// make sure this table exists in same DataView as this row (table was not removed)
			return r != null && r.CheckFullRowsetName("ds_WOEvents", "WOEvent_Athlete_Info")
			? new WOEvent_Athlete_InfoRow(r) : null;
		}

		//A C1.Data.C1DataRow see C1.Data for more information
		public C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "WOEvent_Athlete_Info"; }
		}

		#region Properties

		//int
		public int TestGroupSubjectKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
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
			get { return "TestGroupSubjectKey"; }
		}


		//string
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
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
			get { return "AthleteName"; }
		}


		//string
		public string TestGroupName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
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
			get { return "TestGroupName"; }
		}


		//DateTime
		public DateTime Group_Start_Date
		{
			// The cast needs a boxed DateTime in column 3. DateTime has no null value to return,
			// so test IsGroup_Start_DateNull first when the date may be missing.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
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
			// The column name "Group Start Date" has spaces where the property name has
			// underscores, so code that finds columns by name must use this constant and not the
			// property name.
			get { return "Group Start Date"; }
		}


		//string
		public string StudyName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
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
			get { return "StudyName"; }
		}


		#endregion

		#region Relationships

		public WOEventsRow[] GetWOEventsRows()
		{
			// Each child C1DataRow becomes a new WOEventsRow in the order GetChildRows returns; no
			// children give an empty array.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("WOEvent_Athlete_Info - WOEvents");
			int len = c1DataRows.Length;
			WOEventsRow[] wOEventsRows = new WOEventsRow[len];
			for (int i = 0; i < len; i++)
				wOEventsRows[i] = new WOEventsRow(c1DataRows[i]);
			return wOEventsRows;
		}
		public static string RelationNameWOEvent_Athlete_Info___WOEvents
		{
			get { return "WOEvent_Athlete_Info - WOEvents"; }
		}


		public WOEvent_PlanTimingRow[] GetWOEvent_PlanTimingRows()
		{
			// Works the same way as GetWOEventsRows; this literal must stay equal to
			// RelationNameWOEvent_Athlete_Info___WOEvent_PlanTiming below.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("WOEvent_Athlete_Info - WOEvent_PlanTiming");
			int len = c1DataRows.Length;
			WOEvent_PlanTimingRow[] wOEvent_PlanTimingRows = new WOEvent_PlanTimingRow[len];
			for (int i = 0; i < len; i++)
				wOEvent_PlanTimingRows[i] = new WOEvent_PlanTimingRow(c1DataRows[i]);
			return wOEvent_PlanTimingRows;
		}
		public static string RelationNameWOEvent_Athlete_Info___WOEvent_PlanTiming
		{
			get { return "WOEvent_Athlete_Info - WOEvent_PlanTiming"; }
		}
		#endregion
	}
}
