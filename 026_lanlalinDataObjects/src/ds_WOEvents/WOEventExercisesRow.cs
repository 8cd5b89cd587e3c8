/*
 * Wraps one C1DataRow from the WOEventExercises table view of ds_WOEvents and exposes its seven
 * columns, ordinals 0 to 6, as typed properties. Each column has a getter that casts the stored
 * value, a setter, an IsXNull test, a SetXNull method and a static FieldName constant. Nothing is
 * cached, so every call reads or writes the shared _c1DataRow at once. The relationship methods go
 * up to the parent WOEventsRow and down to child rows of three tables by relation name, and wrap
 * each C1DataRow they find in its row class.
 */
using C1.Data;

namespace lanlalin.DataObjects.ds_WOEvents
{
	public class WOEventExercisesRow
	{
		/// <summary>
		/// The single row that all accessors share; Row hands out this same instance, so edits made
		/// through it and through this wrapper are the same edits.
		/// </summary>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// Unlike Obj, this does no null or table check; sibling row classes call it directly with
		/// rows that come back from relation lookups.
		/// </summary>
		internal WOEventExercisesRow(C1DataRow r)
		{
			_c1DataRow = r;
		}

		public static WOEventExercisesRow Obj(C1DataRow r)
		{
			// make sure this table exists in same DataView as this row (table was not removed)
			return r != null && r.CheckFullRowsetName("ds_WOEvents", "WOEventExercises")
			? new WOEventExercisesRow(r) : null;
		}

		//A C1.Data.C1DataRow see C1.Data for more information
		public C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "WOEventExercises"; }
		}

		#region Properties

		//int
		public int WOEventExerciseKey
		{
			// Ordinal 0 must match the column's position in the table view; if the columns are
			// reordered, this reads whatever field now sits there. The (int) cast unboxes and
			// throws InvalidCastException unless the value is a boxed int, so test
			// IsWOEventExerciseKeyNull first when the column may be empty.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsWOEventExerciseKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetWOEventExerciseKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameWOEventExerciseKey
		{
			get { return "WOEventExerciseKey"; }
		}


		//int
		public int WOEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsWOEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetWOEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameWOEventKey
		{
			get { return "WOEventKey"; }
		}


		//int
		public int SeqNo
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsSeqNoNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSeqNoNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSeqNo
		{
			get { return "SeqNo"; }
		}


		//bool
		public bool DoneFlag
		{
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsDoneFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetDoneFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameDoneFlag
		{
			get { return "DoneFlag"; }
		}


		//string
		public string Notes
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}


		//int
		public int MaxLoadExerKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsMaxLoadExerKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetMaxLoadExerKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameMaxLoadExerKey
		{
			get { return "MaxLoadExerKey"; }
		}


		//float
		public float Duration
		{
			// The (float) cast unboxes, so column 6 must hold a boxed System.Single; a value
			// stored as a boxed double, such as 1.5d, throws InvalidCastException instead of
			// converting.
			get { return (float)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		public bool IsDurationNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetDurationNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameDuration
		{
			get { return "Duration"; }
		}


		#endregion

		#region Relationships

		public WOEventsRow GetWOEventsRow()
		{
			// If GetParentRow gives null, that null is passed on as it is, so callers must handle
			// a missing WOEvents parent.
			C1DataRow r = _c1DataRow.GetParentRow("WOEvents - WOEventExercises");
			return r == null ? null : new WOEventsRow(r);
		}


		public WOEventSetsRow[] GetWOEventSetsRows()
		{
			// Wraps each child in a new WOEventSetsRow, keeping the order GetChildRows returns;
			// zero children give a zero-length array, not null.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("WOEventExercises - WOEventSets");
			int len = c1DataRows.Length;
			WOEventSetsRow[] wOEventSetsRows = new WOEventSetsRow[len];
			for (int i = 0; i < len; i++)
				wOEventSetsRows[i] = new WOEventSetsRow(c1DataRows[i]);
			return wOEventSetsRows;
		}
		/// <summary>
		/// Holds the same literal that GetWOEventSetsRows passes, so renaming the relation means
		/// changing both.
		/// </summary>
		public static string RelationNameWOEventExercises___WOEventSets
		{
			get { return "WOEventExercises - WOEventSets"; }
		}


		public WOevent_ExerciseInfoRow[] GetWOevent_ExerciseInfoRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("WOEventExercises - WOevent_ExerciseInfo");
			int len = c1DataRows.Length;
			WOevent_ExerciseInfoRow[] wOevent_ExerciseInfoRows = new WOevent_ExerciseInfoRow[len];
			for (int i = 0; i < len; i++)
				wOevent_ExerciseInfoRows[i] = new WOevent_ExerciseInfoRow(c1DataRows[i]);
			return wOevent_ExerciseInfoRows;
		}
		public static string RelationNameWOEventExercises___WOevent_ExerciseInfo
		{
			get { return "WOEventExercises - WOevent_ExerciseInfo"; }
		}


		public WOEvent_PlanSetsRow[] GetWOEvent_PlanSetsRows()
		{
			// WOEvent_PlanSetsRow.GetWOEventExercisesRow follows this same relation name upward,
			// so the two literals must stay identical for navigation to work in both directions.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("WOEventExercises - WOEvent_PlanSets");
			int len = c1DataRows.Length;
			WOEvent_PlanSetsRow[] wOEvent_PlanSetsRows = new WOEvent_PlanSetsRow[len];
			for (int i = 0; i < len; i++)
				wOEvent_PlanSetsRows[i] = new WOEvent_PlanSetsRow(c1DataRows[i]);
			return wOEvent_PlanSetsRows;
		}
		public static string RelationNameWOEventExercises___WOEvent_PlanSets
		{
			get { return "WOEventExercises - WOEvent_PlanSets"; }
		}
		#endregion
	}
}
