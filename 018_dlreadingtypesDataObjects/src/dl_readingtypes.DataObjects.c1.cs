/*
 * Wraps untyped C1DataRow objects from the C1.Data library in typed row classes for five rowsets,
 * so callers read and write columns through named, typed properties instead of by index. Each
 * wrapper holds one row and maps each property to a fixed column ordinal. Each property comes with
 * IsXNull and SetXNull methods, because the value-typed properties cannot carry null. Navigation
 * methods follow named relations to parent or child rows and wrap the results in the matching
 * typed class. Relation strings read "Parent - Child", so the same literal appears in the child
 * lookup of one class and the parent lookup of the other. Obj is the checked entry point for
 * outside callers, while the internal constructors let navigation methods wrap rows without
 * repeating the rowset check.
 */
using System;

namespace dl_readingtypes.DataObjects
{
	/// <summary>
	/// Typed view of one ReadingEvents row; by the relation names used below it is the child of a
	/// ReadEvent_Athlete_Info row and the parent of ReadEvent_Event_Info, ReadEvent_Timing and
	/// ReadingEventTiming rows.
	/// </summary>
	public class ReadingEventsRow
	{
		/// <summary>
		/// The wrapped row; every property and navigation method works on it and nothing is cached
		/// in this class, so each read goes back to the row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary>
		/// Internal and unchecked: it wraps whatever it is given, even null or a row from another
		/// rowset. The navigation methods here rely on the relation having already picked rows of
		/// the right rowset, and a null row only fails later, with a NullReferenceException on
		/// first member access.
		/// </summary>
		internal ReadingEventsRow(C1.Data.C1DataRow aC1DataRow)
		{
			_c1DataRow = aC1DataRow;
		}

		/// <summary>
		/// Checked factory for callers: null in gives null out, and a row whose full rowset name
		/// does not match "ReadingEvents" also gives null rather than an exception, so callers must
		/// test the result. For example, passing a row taken from ReadingEventTiming fails the name
		/// check and returns null.
		/// </summary>
		public static ReadingEventsRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			return aC1DataRow == null ? null :
				aC1DataRow.CheckFullRowsetName("", "ReadingEvents") ? new ReadingEventsRow(aC1DataRow) :
				null;
		}

		/// <summary>
		/// Exposes the underlying row so callers can reach library operations that the wrapper does
		/// not cover.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get{ return _c1DataRow; }
		}

		/// <summary>
		/// The static name strings let callers refer to the rowset and its columns without retyping
		/// literals; the accessors in this class do not use them and go by ordinal instead.
		/// </summary>
		public static string TableName
		{
			get{ return "ReadingEvents"; }
		}

		public int ReadingEventKey
		{
			// Column 0 by ordinal position, not by name: if the column order in the schema
			// changes, every index in this class must change with it. The cast unboxes, so a
			// stored value of any other type throws InvalidCastException, and an int cannot
			// represent null, so test IsReadingEventKeyNull first when the field may be empty.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// The setter boxes the value into the row; nothing here checks range or key
			// uniqueness, so any int is passed on as given.
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// A null test and a null setter sit beside each typed property because the property type
		/// has no null of its own; the same trio repeats for every column below.
		/// </summary>
		public bool IsReadingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetReadingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameReadingEventKey
		{
			get { return "ReadingEventKey"; }
		}

		public int TestGroupSubjectKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsTestGroupSubjectKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetTestGroupSubjectKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameTestGroupSubjectKey
		{
			get { return "TestGroupSubjectKey"; }
		}

		public bool GoalFlag
		{
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsGoalFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetGoalFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameGoalFlag
		{
			get { return "GoalFlag"; }
		}

		public DateTime ReadingEventDate
		{
			// Date and time sit in separate DateTime columns, 3 and 4; nothing in this class joins
			// them, so each property returns only the whole DateTime stored in its own column.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsReadingEventDateNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetReadingEventDateNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameReadingEventDate
		{
			get { return "ReadingEventDate"; }
		}

		public DateTime ReadingEventTime
		{
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsReadingEventTimeNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetReadingEventTimeNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameReadingEventTime
		{
			get { return "ReadingEventTime"; }
		}

		public int EventStatusKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsEventStatusKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetEventStatusKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameEventStatusKey
		{
			get { return "EventStatusKey"; }
		}

		public string Notes
		{
			// The string cast also accepts null, so unlike the value-typed properties a null
			// reference can come back here if the row returns one; SetNotesNull is the explicit
			// way to mark the field null.
			get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}

		public int ReadingPlanDayKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

		public bool IsReadingPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetReadingPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameReadingPlanDayKey
		{
			get { return "ReadingPlanDayKey"; }
		}

		/// <summary>
		/// Follows the relation that has ReadingEvents as its child side up to a single parent row;
		/// a null from the lookup is passed through instead of being wrapped, so callers get null,
		/// not a wrapper around null.
		/// </summary>
		public ReadEvent_Athlete_InfoRow GetReadEvent_Athlete_InfoRow()
		{
			C1.Data.C1DataRow aC1DataRow = _c1DataRow.GetParentRow("ReadEvent_Athlete_Info - ReadingEvents");
			return aC1DataRow == null ? null : new ReadEvent_Athlete_InfoRow(aC1DataRow);
		}

		/// <summary>
		/// Child lookups return wrappers in the order the row gives them. Because the result array
		/// is sized from the lookup's length, zero children yield an empty array, not null.
		/// </summary>
		public ReadEvent_Event_InfoRow[] GetReadEvent_Event_InfoRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingEvents - ReadEvent_Event_Info");
			int nCount = aC1DataRow.Length;
			ReadEvent_Event_InfoRow[] aReadEvent_Event_InfoRow = new ReadEvent_Event_InfoRow[nCount];
			// Each call builds fresh wrappers, so two calls return different objects for the same
			// rows; compare by Row or by key rather than by reference.
			for (int i = 0; i < nCount; i++)
				aReadEvent_Event_InfoRow[i] = new ReadEvent_Event_InfoRow(aC1DataRow[i]);
			return aReadEvent_Event_InfoRow;
		}

		/// <summary>
		/// This property repeats the literal used in the lookup above, and the lookup does not read
		/// it, so the two must be changed together.
		/// </summary>
		public static string RelationNameReadingEvents___ReadEvent_Event_Info
		{
			get{ return "ReadingEvents - ReadEvent_Event_Info"; }
		}

		public ReadEvent_TimingRow[] GetReadEvent_TimingRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingEvents - ReadEvent_Timing");
			int nCount = aC1DataRow.Length;
			ReadEvent_TimingRow[] aReadEvent_TimingRow = new ReadEvent_TimingRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadEvent_TimingRow[i] = new ReadEvent_TimingRow(aC1DataRow[i]);
			return aReadEvent_TimingRow;
		}

		public static string RelationNameReadingEvents___ReadEvent_Timing
		{
			get{ return "ReadingEvents - ReadEvent_Timing"; }
		}

		public ReadingEventTimingRow[] GetReadingEventTimingRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingEvents - ReadingEventTiming");
			int nCount = aC1DataRow.Length;
			ReadingEventTimingRow[] aReadingEventTimingRow = new ReadingEventTimingRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadingEventTimingRow[i] = new ReadingEventTimingRow(aC1DataRow[i]);
			return aReadingEventTimingRow;
		}

		public static string RelationNameReadingEvents___ReadingEventTiming
		{
			get{ return "ReadingEvents - ReadingEventTiming"; }
		}
	}

	/// <summary>
	/// Typed view of a ReadingEventTaken row, which by its two parent lookups belongs to one
	/// ReadingEventTiming row and one ReadingPlanTypes row.
	/// </summary>
	public class ReadingEventTakenRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ReadingEventTakenRow(C1.Data.C1DataRow aC1DataRow)
		{
			_c1DataRow = aC1DataRow;
		}

		/// <summary>
		/// Same checked factory as in the other classes, matching the rowset name
		/// "ReadingEventTaken"; rows of any other rowset give null.
		/// </summary>
		public static ReadingEventTakenRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			return aC1DataRow == null ? null :
				aC1DataRow.CheckFullRowsetName("", "ReadingEventTaken") ? new ReadingEventTakenRow(aC1DataRow) :
				null;
		}

		public C1.Data.C1DataRow Row
		{
			get{ return _c1DataRow; }
		}

		public static string TableName
		{
			get{ return "ReadingEventTaken"; }
		}

		public int ReadingEventTakenKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsReadingEventTakenKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetReadingEventTakenKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameReadingEventTakenKey
		{
			get { return "ReadingEventTakenKey"; }
		}

		public int ReadingEventTimingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsReadingEventTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetReadingEventTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameReadingEventTimingKey
		{
			get { return "ReadingEventTimingKey"; }
		}

		public bool TakenFlag
		{
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsTakenFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetTakenFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameTakenFlag
		{
			get { return "TakenFlag"; }
		}

		public int ReadingPlanTypeKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsReadingPlanTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetReadingPlanTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameReadingPlanTypeKey
		{
			get { return "ReadingPlanTypeKey"; }
		}

		public string ReadingNotes
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsReadingNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetReadingNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameReadingNotes
		{
			get { return "ReadingNotes"; }
		}

		public float ReadingValue
		{
			// The cast to float unboxes exactly: a value stored as a boxed double or decimal
			// throws InvalidCastException rather than being narrowed, so the column must hold a
			// single-precision value.
			get { return (float)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsReadingValueNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetReadingValueNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameReadingValue
		{
			get { return "ReadingValue"; }
		}

		/// <summary>
		/// Walks up the same relation that ReadingEventTimingRow.GetReadingEventTakenRows walks
		/// down, so from a taken row one can reach its timing row and, through GetReadingEventsRow
		/// there, its ReadingEvents row.
		/// </summary>
		public ReadingEventTimingRow GetReadingEventTimingRow()
		{
			C1.Data.C1DataRow aC1DataRow = _c1DataRow.GetParentRow("ReadingEventTiming - ReadingEventTaken");
			return aC1DataRow == null ? null : new ReadingEventTimingRow(aC1DataRow);
		}

		/// <summary>
		/// A null lookup result is returned as null; otherwise the parent is wrapped as
		/// ReadingPlanTypesRow through its constructor, without any rowset check.
		/// </summary>
		public ReadingPlanTypesRow GetReadingPlanTypesRow()
		{
			C1.Data.C1DataRow aC1DataRow = _c1DataRow.GetParentRow("ReadingPlanTypes - ReadingEventTaken");
			return aC1DataRow == null ? null : new ReadingPlanTypesRow(aC1DataRow);
		}
	}

	/// <summary>
	/// Middle link of the event chain: one ReadingEvents parent above, and ReadEvent_ReadingType,
	/// ReadEvent_Timing_Info and ReadingEventTaken children below.
	/// </summary>
	public class ReadingEventTimingRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ReadingEventTimingRow(C1.Data.C1DataRow aC1DataRow)
		{
			_c1DataRow = aC1DataRow;
		}

		/// <summary>
		/// Checked factory for the "ReadingEventTiming" rowset, with the same null-in, null-out and
		/// mismatch-gives-null rules as ReadingEventsRow.Obj.
		/// </summary>
		public static ReadingEventTimingRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			return aC1DataRow == null ? null :
				aC1DataRow.CheckFullRowsetName("", "ReadingEventTiming") ? new ReadingEventTimingRow(aC1DataRow) :
				null;
		}

		public C1.Data.C1DataRow Row
		{
			get{ return _c1DataRow; }
		}

		public static string TableName
		{
			get{ return "ReadingEventTiming"; }
		}

		/// <summary>
		/// In each class in this file, ordinal 0 is the column named after that rowset's own key,
		/// as here.
		/// </summary>
		public int ReadingEventTimingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsReadingEventTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetReadingEventTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameReadingEventTimingKey
		{
			get { return "ReadingEventTimingKey"; }
		}

		/// <summary>
		/// ReadingEventKey is column 1 here but column 0 in ReadingEventsRow; ordinals belong to
		/// each rowset, so a shared field name does not fix its index across classes.
		/// </summary>
		public int ReadingEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsReadingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetReadingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameReadingEventKey
		{
			get { return "ReadingEventKey"; }
		}

		public DateTime ReadingTime
		{
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsReadingTimeNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetReadingTimeNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameReadingTime
		{
			get { return "ReadingTime"; }
		}

		public bool ActiveFlag
		{
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameActiveFlag
		{
			get { return "ActiveFlag"; }
		}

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

		/// <summary>
		/// ReadingPlanTimingKey is only exposed as an int here; this class has no lookup that turns
		/// it into a ReadingPlanTiming row.
		/// </summary>
		public int ReadingPlanTimingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsReadingPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetReadingPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameReadingPlanTimingKey
		{
			get { return "ReadingPlanTimingKey"; }
		}

		/// <summary>
		/// Inverse of ReadingEventsRow.GetReadingEventTimingRows; both use the literal
		/// "ReadingEvents - ReadingEventTiming", so renaming the relation means editing both
		/// classes.
		/// </summary>
		public ReadingEventsRow GetReadingEventsRow()
		{
			C1.Data.C1DataRow aC1DataRow = _c1DataRow.GetParentRow("ReadingEvents - ReadingEventTiming");
			return aC1DataRow == null ? null : new ReadingEventsRow(aC1DataRow);
		}

		public ReadEvent_ReadingTypeRow[] GetReadEvent_ReadingTypeRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingEventTiming - ReadEvent_ReadingType");
			int nCount = aC1DataRow.Length;
			ReadEvent_ReadingTypeRow[] aReadEvent_ReadingTypeRow = new ReadEvent_ReadingTypeRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadEvent_ReadingTypeRow[i] = new ReadEvent_ReadingTypeRow(aC1DataRow[i]);
			return aReadEvent_ReadingTypeRow;
		}

		public static string RelationNameReadingEventTiming___ReadEvent_ReadingType
		{
			get{ return "ReadingEventTiming - ReadEvent_ReadingType"; }
		}

		public ReadEvent_Timing_InfoRow[] GetReadEvent_Timing_InfoRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingEventTiming - ReadEvent_Timing_Info");
			int nCount = aC1DataRow.Length;
			ReadEvent_Timing_InfoRow[] aReadEvent_Timing_InfoRow = new ReadEvent_Timing_InfoRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadEvent_Timing_InfoRow[i] = new ReadEvent_Timing_InfoRow(aC1DataRow[i]);
			return aReadEvent_Timing_InfoRow;
		}

		public static string RelationNameReadingEventTiming___ReadEvent_Timing_Info
		{
			get{ return "ReadingEventTiming - ReadEvent_Timing_Info"; }
		}

		/// <summary>
		/// Returns every taken record under this timing row; with no children the loop does not run
		/// and an empty array comes back.
		/// </summary>
		public ReadingEventTakenRow[] GetReadingEventTakenRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingEventTiming - ReadingEventTaken");
			int nCount = aC1DataRow.Length;
			ReadingEventTakenRow[] aReadingEventTakenRow = new ReadingEventTakenRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadingEventTakenRow[i] = new ReadingEventTakenRow(aC1DataRow[i]);
			return aReadingEventTakenRow;
		}

		public static string RelationNameReadingEventTiming___ReadingEventTaken
		{
			get{ return "ReadingEventTiming - ReadingEventTaken"; }
		}
	}

	/// <summary>
	/// Typed view of one day within a reading plan: child of ReadingPlans, and parent of
	/// ReadingPlanTiming and ReadPlan_Day_Info rows.
	/// </summary>
	public class ReadingPlanDaysRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ReadingPlanDaysRow(C1.Data.C1DataRow aC1DataRow)
		{
			_c1DataRow = aC1DataRow;
		}

		/// <summary>
		/// Checked factory for "ReadingPlanDays"; a null row or a row from another rowset yields
		/// null.
		/// </summary>
		public static ReadingPlanDaysRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			return aC1DataRow == null ? null :
				aC1DataRow.CheckFullRowsetName("", "ReadingPlanDays") ? new ReadingPlanDaysRow(aC1DataRow) :
				null;
		}

		public C1.Data.C1DataRow Row
		{
			get{ return _c1DataRow; }
		}

		public static string TableName
		{
			get{ return "ReadingPlanDays"; }
		}

		public int ReadingPlanDayKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsReadingPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetReadingPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameReadingPlanDayKey
		{
			get { return "ReadingPlanDayKey"; }
		}

		public int ReadingPlanKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsReadingPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetReadingPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameReadingPlanKey
		{
			get { return "ReadingPlanKey"; }
		}

		public string Notes
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}

		public int DayNbr
		{
			// No bounds are enforced on DayNbr here; zero, negative or duplicate day numbers are
			// written through as given.
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsDayNbrNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetDayNbrNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameDayNbr
		{
			get { return "DayNbr"; }
		}

		public bool ActiveFlag
		{
			get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameActiveFlag
		{
			get { return "ActiveFlag"; }
		}

		public int WeekPatternKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsWeekPatternKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetWeekPatternKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameWeekPatternKey
		{
			get { return "WeekPatternKey"; }
		}

		/// <summary>
		/// Each child lookup in this file has a matching static RelationName property holding the
		/// same literal.
		/// </summary>
		public ReadingPlanTimingRow[] GetReadingPlanTimingRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingPlanDays - ReadingPlanTiming");
			int nCount = aC1DataRow.Length;
			ReadingPlanTimingRow[] aReadingPlanTimingRow = new ReadingPlanTimingRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadingPlanTimingRow[i] = new ReadingPlanTimingRow(aC1DataRow[i]);
			return aReadingPlanTimingRow;
		}

		public static string RelationNameReadingPlanDays___ReadingPlanTiming
		{
			get{ return "ReadingPlanDays - ReadingPlanTiming"; }
		}

		public ReadPlan_Day_InfoRow[] GetReadPlan_Day_InfoRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingPlanDays - ReadPlan_Day_Info");
			int nCount = aC1DataRow.Length;
			ReadPlan_Day_InfoRow[] aReadPlan_Day_InfoRow = new ReadPlan_Day_InfoRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadPlan_Day_InfoRow[i] = new ReadPlan_Day_InfoRow(aC1DataRow[i]);
			return aReadPlan_Day_InfoRow;
		}

		public static string RelationNameReadingPlanDays___ReadPlan_Day_Info
		{
			get{ return "ReadingPlanDays - ReadPlan_Day_Info"; }
		}

		/// <summary>
		/// Up to the owning plan; when the lookup finds no parent row, this returns null rather
		/// than a wrapper.
		/// </summary>
		public ReadingPlansRow GetReadingPlansRow()
		{
			C1.Data.C1DataRow aC1DataRow = _c1DataRow.GetParentRow("ReadingPlans - ReadingPlanDays");
			return aC1DataRow == null ? null : new ReadingPlansRow(aC1DataRow);
		}
	}

	/// <summary>
	/// Typed view of a reading plan, the top of the plan tree in this file: athlete assignments,
	/// days, patterns and reading-type units hang below it, and one ReadPlan_UOMclass row sits
	/// above it.
	/// </summary>
	public class ReadingPlansRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ReadingPlansRow(C1.Data.C1DataRow aC1DataRow)
		{
			_c1DataRow = aC1DataRow;
		}

		/// <summary>
		/// Checked factory for "ReadingPlans", following the same null and name-mismatch rules as
		/// the other Obj methods.
		/// </summary>
		public static ReadingPlansRow Obj(C1.Data.C1DataRow aC1DataRow)
		{
			return aC1DataRow == null ? null :
				aC1DataRow.CheckFullRowsetName("", "ReadingPlans") ? new ReadingPlansRow(aC1DataRow) :
				null;
		}

		public C1.Data.C1DataRow Row
		{
			get{ return _c1DataRow; }
		}

		public static string TableName
		{
			get{ return "ReadingPlans"; }
		}

		public int ReadingPlanKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsReadingPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetReadingPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameReadingPlanKey
		{
			get { return "ReadingPlanKey"; }
		}

		public string ReadingPlanName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsReadingPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetReadingPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameReadingPlanName
		{
			get { return "ReadingPlanName"; }
		}

		public bool ActiveFlag
		{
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

		public string Notes
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}

		public int UOMClassKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameUOMClassKey
		{
			get { return "UOMClassKey"; }
		}

		public int WeekFrequencyKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsWeekFrequencyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetWeekFrequencyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameWeekFrequencyKey
		{
			get { return "WeekFrequencyKey"; }
		}

		/// <summary>
		/// Wraps this plan's AthleteReadingPlans children in lookup order; a plan with none gives
		/// an empty array.
		/// </summary>
		public AthleteReadingPlansRow[] GetAthleteReadingPlansRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingPlans - AthleteReadingPlans");
			int nCount = aC1DataRow.Length;
			AthleteReadingPlansRow[] aAthleteReadingPlansRow = new AthleteReadingPlansRow[nCount];
			for (int i = 0; i < nCount; i++)
				aAthleteReadingPlansRow[i] = new AthleteReadingPlansRow(aC1DataRow[i]);
			return aAthleteReadingPlansRow;
		}

		public static string RelationNameReadingPlans___AthleteReadingPlans
		{
			get{ return "ReadingPlans - AthleteReadingPlans"; }
		}

		/// <summary>
		/// Inverse of ReadingPlanDaysRow.GetReadingPlansRow; both sides use "ReadingPlans -
		/// ReadingPlanDays", which shows the Parent - Child order that every relation string here
		/// follows.
		/// </summary>
		public ReadingPlanDaysRow[] GetReadingPlanDaysRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingPlans - ReadingPlanDays");
			int nCount = aC1DataRow.Length;
			ReadingPlanDaysRow[] aReadingPlanDaysRow = new ReadingPlanDaysRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadingPlanDaysRow[i] = new ReadingPlanDaysRow(aC1DataRow[i]);
			return aReadingPlanDaysRow;
		}

		public static string RelationNameReadingPlans___ReadingPlanDays
		{
			get{ return "ReadingPlans - ReadingPlanDays"; }
		}

		public ReadPlan_PatternRow[] GetReadPlan_PatternRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingPlans - ReadPlan_Pattern");
			int nCount = aC1DataRow.Length;
			ReadPlan_PatternRow[] aReadPlan_PatternRow = new ReadPlan_PatternRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadPlan_PatternRow[i] = new ReadPlan_PatternRow(aC1DataRow[i]);
			return aReadPlan_PatternRow;
		}

		public static string RelationNameReadingPlans___ReadPlan_Pattern
		{
			get{ return "ReadingPlans - ReadPlan_Pattern"; }
		}

		public ReadPlan_ReadingTypeUOMRow[] GetReadPlan_ReadingTypeUOMRows()
		{
			C1.Data.C1DataRow[] aC1DataRow = _c1DataRow.GetChildRows("ReadingPlans - ReadPlan_ReadingTypeUOM");
			int nCount = aC1DataRow.Length;
			ReadPlan_ReadingTypeUOMRow[] aReadPlan_ReadingTypeUOMRow = new ReadPlan_ReadingTypeUOMRow[nCount];
			for (int i = 0; i < nCount; i++)
				aReadPlan_ReadingTypeUOMRow[i] = new ReadPlan_ReadingTypeUOMRow(aC1DataRow[i]);
			return aReadPlan_ReadingTypeUOMRow;
		}

		public static string RelationNameReadingPlans___ReadPlan_ReadingTypeUOM
		{
			get{ return "ReadingPlans - ReadPlan_ReadingTypeUOM"; }
		}

		/// <summary>
		/// As with every parent lookup in this file, no RelationName property goes with it, so the
		/// literal in the call is the only place this relation name appears.
		/// </summary>
		public ReadPlan_UOMclassRow GetReadPlan_UOMclassRow()
		{
			C1.Data.C1DataRow aC1DataRow = _c1DataRow.GetParentRow("ReadPlan_UOMclass - ReadingPlans");
			return aC1DataRow == null ? null : new ReadPlan_UOMclassRow(aC1DataRow);
		}
	}
}
