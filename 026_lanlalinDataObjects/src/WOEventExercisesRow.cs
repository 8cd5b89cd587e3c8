/*
 * Wraps one C1DataRow of the WOEventExercises rowset in a typed view. Each column property reads
 * or writes the row by a fixed ordinal from 0 to 6 and casts to the C# type, while the paired
 * Is...Null and Set...Null methods carry the null state that int, bool and float cannot hold.
 * Static TableName, FieldName and RelationName properties give the schema names as strings for
 * code that works by name. Navigation methods follow named relations up to the WOEvents and
 * MaxloadExercises parents and down to three child rowsets, wrapping each result in its own row
 * class. The wrapper keeps no state but the row reference, so every read and write acts directly
 * on that row.
 */
namespace lanlalin.DataObjects
{
	
	public class WOEventExercisesRow
	{
		
		/// <summary>
		/// The wrapped row: all column access and relation lookups go through it, so a change made
		/// here is seen by any other holder of the same C1DataRow.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Internal, so outside code goes through Obj; the navigation methods of the other row
		/// classes call it directly with rows from a relation, which skips the rowset name check.
		/// </summary>
		internal WOEventExercisesRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null both for a null row and for a row from another rowset, so passing a
		/// WOEvents row yields null rather than a wrapper that would read the wrong columns by
		/// ordinal.
		/// </summary>
		public static WOEventExercisesRow Obj(C1.Data.C1DataRow row)
		{
			if ((row == null) || row.CheckFullRowsetName("", "WOEventExercises") == false)
				return null;
			return new WOEventExercisesRow(row);
		}
		public C1.Data.C1DataRow Row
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
				return "WOEventExercises";
			}
		}
		
		// Pattern for the column WOEventExerciseKey
		public int WOEventExerciseKey
		{
			get
			{
				// Read by ordinal 0, not by name; the FieldName strings play no part here, so if
				// the rowset's column order changes, every index in this class must change with
				// it.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		/// <summary>
		/// Lets callers test for null before reading WOEventExerciseKey, since the getter casts the
		/// stored value straight to int.
		/// </summary>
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
			get
			{
				return "WOEventExerciseKey";
			}
		}
		
		// Pattern for the column WOEventKey
		public int WOEventKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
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
			get
			{
				return "WOEventKey";
			}
		}
		
		// Pattern for the column SeqNo
		public int SeqNo
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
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
			get
			{
				return "SeqNo";
			}
		}
		
		// Pattern for the column DoneFlag
		public bool DoneFlag
		{
			get
			{
				// DoneFlag is column 3 and is unboxed to bool, so a true/false test on a row where
				// the field may be null should go through IsDoneFlagNull first.
				return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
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
			get
			{
				return "DoneFlag";
			}
		}
		
		// Pattern for the column Notes
		public string Notes
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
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
			get
			{
				return "Notes";
			}
		}
		
		// Pattern for the column MaxLoadExerKey
		public int MaxLoadExerKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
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
			get
			{
				return "MaxLoadExerKey";
			}
		}
		
		// Pattern for the column Duration
		public float Duration
		{
			get
			{
				// The cast is an unboxing, which in C# succeeds only when the stored object is
				// exactly a float; a boxed double at ordinal 6 would not convert.
				return ((float)(_c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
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
			get
			{
				return "Duration";
			}
		}
		
		/// <summary>
		/// Looks up the parent through the relation named by this literal and returns null when the
		/// row has no MaxloadExercises parent; the result is built with the constructor, so no
		/// rowset name check is done.
		/// </summary>
		public MaxloadExercisesRow GetMaxloadExercisesRow()
		{
			C1.Data.C1DataRow r;
			r = Row.GetParentRow("MaxloadExercises - WOEventExercises");
			if ((r == null))
				return null;
			return new MaxloadExercisesRow(r);
		}
		public WOevent_ExerciseInfoRow[] GetWOevent_ExerciseInfoRows()
		{
			C1.Data.C1DataRow[] rows;
			// The relation name must match RelationNameWOEventExercises___WOevent_ExerciseInfo
			// character for character, including the spaces around the hyphen.
			rows = Row.GetChildRows("WOEventExercises - WOevent_ExerciseInfo");
			int count;
			int i;
			count = rows.Length;
			WOevent_ExerciseInfoRow[] objs;
			objs = new WOevent_ExerciseInfoRow[count];
			i = 0;
			// Fills a wrapper array of the same length and order as the child rows; with no
			// children the result is an empty array, not null.
			for (i = 0; (i < count); i = (i + 1))
			{
				objs[i] = new WOevent_ExerciseInfoRow(rows[i]);
			}
			return objs;
		}
		public static string RelationNameWOEventExercises___WOevent_ExerciseInfo
		{
			get
			{
				return "WOEventExercises - WOevent_ExerciseInfo";
			}
		}
		/// <summary>
		/// Same shape as GetWOevent_ExerciseInfoRows, over the WOEvent_PlanSets relation: for a row
		/// with 3 plan sets it returns a 3-element array whose item i wraps child row i.
		/// </summary>
		public WOEvent_PlanSetsRow[] GetWOEvent_PlanSetsRows()
		{
			C1.Data.C1DataRow[] rows;
			rows = Row.GetChildRows("WOEventExercises - WOEvent_PlanSets");
			int count;
			int i;
			count = rows.Length;
			WOEvent_PlanSetsRow[] objs;
			objs = new WOEvent_PlanSetsRow[count];
			i = 0;
			for (i = 0; (i < count); i = (i + 1))
			{
				objs[i] = new WOEvent_PlanSetsRow(rows[i]);
			}
			return objs;
		}
		public static string RelationNameWOEventExercises___WOEvent_PlanSets
		{
			get
			{
				return "WOEventExercises - WOEvent_PlanSets";
			}
		}
		public WOEventSetsRow[] GetWOEventSetsRows()
		{
			C1.Data.C1DataRow[] rows;
			// Children come back in the order GetChildRows yields them; the loop adds no sorting
			// or filtering.
			rows = Row.GetChildRows("WOEventExercises - WOEventSets");
			int count;
			int i;
			count = rows.Length;
			WOEventSetsRow[] objs;
			objs = new WOEventSetsRow[count];
			i = 0;
			for (i = 0; (i < count); i = (i + 1))
			{
				objs[i] = new WOEventSetsRow(rows[i]);
			}
			return objs;
		}
		public static string RelationNameWOEventExercises___WOEventSets
		{
			get
			{
				return "WOEventExercises - WOEventSets";
			}
		}
		
		/// <summary>
		/// This parent relation has no RelationName constant in the class, so its name exists only
		/// as this literal and must be kept in step with the relation defined on WOEvents.
		/// </summary>
		public WOEventsRow GetWOEventsRow()
		{
			C1.Data.C1DataRow r;
			r = Row.GetParentRow("WOEvents - WOEventExercises");
			if ((r == null))
				return null;
			return new WOEventsRow(r);
		}
	}
}
