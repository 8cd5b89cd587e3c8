/*
 * Typed wrappers over C1DataRow for the tables of the ds_ReadingEvents data set, one class per
 * table or view, each reading and writing columns by fixed position and casting to the column's
 * CLR type. Callers either pass a raw row through a class's static Obj, which checks that the row
 * belongs to the expected rowset, or reach rows by navigating relations, which wrap rows with the
 * internal constructor directly. Relations are looked up by "Parent - Child" name strings, and the
 * same string appears on both ends: the parent class uses it with GetChildRows and the child class
 * with GetParentRow. The wrappers hold no state beyond the wrapped row, so every read or write
 * goes straight to that row.
 */
namespace dl_readingtypes.DataObjects.ds_ReadingEvents
{
	using System;
	using C1.Data;

	/// <summary>
	/// Wraps a row of ReadingEvents, the middle of the relation graph in this set: its parent is a
	/// ReadEvent_Athlete_Info row, and it has ReadingEventTiming, ReadEvent_Timing and
	/// ReadEvent_Event_Info children.
	/// </summary>
	public class ReadingEventsRow
	{
		/// <summary>
		/// The only state; each property reads and writes this row by column index, so indexes 0 to
		/// 7 must follow the column order of the ReadingEvents rowset.
		/// </summary>
		private C1DataRow _c1DataRow;
		/// <summary>
		/// Internal, so code outside the assembly has to go through Obj; the relation navigators in
		/// this namespace call it directly and skip the rowset check, relying on the relation name
		/// to select rows of the right table.
		/// </summary>
		internal ReadingEventsRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Returns null both for a null row and for a row whose data set and table names are not
		/// ds_ReadingEvents and ReadingEvents, so a null result does not tell which case occurred;
		/// callers must null-check before use.
		/// </summary>
		public static ReadingEventsRow Obj(C1DataRow c1DataRow)
		{
			return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadingEvents") ? null : new ReadingEventsRow(c1DataRow);
		}
		/// <summary>
		/// Exposes the same row object the properties use, so changes made through Row and through
		/// the typed properties are seen by each other.
		/// </summary>
		public C1DataRow Row { get { return _c1DataRow; }}
		/// <summary>
		/// Same table name that Obj passes to CheckFullRowsetName; both literals have to change
		/// together if the table is renamed.
		/// </summary>
		public static string TableViewName { get { return "ReadingEvents"; }}
		/// <summary>
		/// Column 0. The getter does not call IsReadingEventKeyNull itself, so for a column that
		/// may be empty, check that first; the int cast needs the stored value to be an Int32.
		/// </summary>
		public int ReadingEventKey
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
		/// <summary>
		/// The typed property has no nullable form, so this method and SetReadingEventKeyNull are
		/// how an empty key is read and written.
		/// </summary>
		public bool IsReadingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Stores a database null in column 0, which the int setter cannot express.
		/// </summary>
		public void SetReadingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Column name that matches index 0; if the rowset's column order changes, the index in the
		/// property and this name must be updated together.
		/// </summary>
		public static string FieldNameReadingEventKey
		{
			get
			{
				return "ReadingEventKey";
			}
		}
		/// <summary>
		/// Column 1 shares its name with column 0 of ReadEvent_Athlete_Info, the parent table
		/// reached through GetReadEvent_Athlete_InfoRow.
		/// </summary>
		public int TestGroupSubjectKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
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
			get
			{
				return "TestGroupSubjectKey";
			}
		}
		/// <summary>
		/// Unlike the non-flag columns, the flag goes through the row's indexer rather than
		/// GetFieldValueNotNull; check IsGoalFlagNull first when the flag can be empty, since the
		/// bool cast has no null form.
		/// </summary>
		public bool GoalFlag
		{
			get
			{
				return (bool)_c1DataRow[2];
			}
			set
			{
				_c1DataRow[2] = value;
			}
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
			get
			{
				return "GoalFlag";
			}
		}
		/// <summary>
		/// Date and time of the event are held in two separate DateTime columns, 3 and 4; each
		/// getter returns only its own column, and nothing here combines them.
		/// </summary>
		public DateTime ReadingEventDate
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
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
			get
			{
				return "ReadingEventDate";
			}
		}
		public DateTime ReadingEventTime
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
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
			get
			{
				return "ReadingEventTime";
			}
		}
		/// <summary>
		/// Column 5 holds a status key as an int; this class does not navigate to ReadEvent_status,
		/// so the matching description has to be looked up elsewhere.
		/// </summary>
		public int EventStatusKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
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
			get
			{
				return "EventStatusKey";
			}
		}
		/// <summary>
		/// Column 6 is free text; test IsNotesNull before reading, because the getter itself makes
		/// no null check.
		/// </summary>
		public string Notes
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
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
			get
			{
				return "Notes";
			}
		}
		/// <summary>
		/// Column 7; ReadEvent_Timing rows carry a column of the same name at index 2.
		/// </summary>
		public int ReadingPlanDayKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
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
			get
			{
				return "ReadingPlanDayKey";
			}
		}
		/// <summary>
		/// Collects child rows through the relation "ReadingEvents - ReadingEventTiming" and wraps
		/// each with the internal constructor, keeping the order GetChildRows returns. With no
		/// children the loop does not run, and an array of length 0 comes back. Example: three
		/// child rows give an array of three wrappers at indexes 0 to 2.
		/// </summary>
		public ReadingEventTimingRow[] GetReadingEventTimingRows()
		{
			// Same literal as RelationNameReadingEvents___ReadingEventTiming and as the parent
			// lookup in ReadingEventTimingRow.GetReadingEventsRow; all three must stay identical,
			// or navigation breaks in one direction.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ReadingEvents - ReadingEventTiming");
			int len = c1DataRows.Length;
			ReadingEventTimingRow[] childRows = new ReadingEventTimingRow[len];
			// Each call builds new wrapper objects, so wrappers from different calls are never the
			// same instance even when they wrap the same rows.
			for (int i = 0; i < len; i++)
			{
				childRows[i] = new ReadingEventTimingRow(c1DataRows[i]);
			} // end for each child row index
			return childRows;
		}
		/// <summary>
		/// Exposes the relation name so callers can use it with the C1DataRow API directly, for
		/// example on Row.
		/// </summary>
		public static string RelationNameReadingEvents___ReadingEventTiming
		{
			get
			{
				return "ReadingEvents - ReadingEventTiming";
			}
		}
		/// <summary>
		/// Same pattern as GetReadingEventTimingRows, here for the ReadEvent_Timing child table,
		/// whose GetReadingEventsRow uses this relation name in the reverse direction.
		/// </summary>
		public ReadEvent_TimingRow[] GetReadEvent_TimingRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ReadingEvents - ReadEvent_Timing");
			int len = c1DataRows.Length;
			ReadEvent_TimingRow[] childRows = new ReadEvent_TimingRow[len];
			for (int i = 0; i < len; i++)
			{
				childRows[i] = new ReadEvent_TimingRow(c1DataRows[i]);
			} // end for each child row index
			return childRows;
		}
		public static string RelationNameReadingEvents___ReadEvent_Timing
		{
			get
			{
				return "ReadingEvents - ReadEvent_Timing";
			}
		}
		/// <summary>
		/// Same pattern for ReadEvent_Event_Info; that class navigates back with
		/// GetReadingEventsRow under the same relation string.
		/// </summary>
		public ReadEvent_Event_InfoRow[] GetReadEvent_Event_InfoRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ReadingEvents - ReadEvent_Event_Info");
			int len = c1DataRows.Length;
			ReadEvent_Event_InfoRow[] childRows = new ReadEvent_Event_InfoRow[len];
			for (int i = 0; i < len; i++)
			{
				childRows[i] = new ReadEvent_Event_InfoRow(c1DataRows[i]);
			} // end for each child row index
			return childRows;
		}
		public static string RelationNameReadingEvents___ReadEvent_Event_Info
		{
			get
			{
				return "ReadingEvents - ReadEvent_Event_Info";
			}
		}
		/// <summary>
		/// The only parent lookup of this class; the relation string names ReadEvent_Athlete_Info
		/// first, as the parent side. A missing parent yields null instead of a wrapper around
		/// null, so callers must check the result.
		/// </summary>
		public ReadEvent_Athlete_InfoRow GetReadEvent_Athlete_InfoRow()
		{
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ReadEvent_Athlete_Info - ReadingEvents");
			return c1DataRow == null ? null : new ReadEvent_Athlete_InfoRow(c1DataRow);
		}
	}
	/// <summary>
	/// Wraps a row of ReadingEventTaken, the child of ReadingEventTiming; it has no child relations
	/// of its own.
	/// </summary>
	public class ReadingEventTakenRow
	{
		private C1DataRow _c1DataRow;
		internal ReadingEventTakenRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		/// <summary>
		/// Same checks as ReadingEventsRow.Obj, made against the ReadingEventTaken table name.
		/// </summary>
		public static ReadingEventTakenRow Obj(C1DataRow c1DataRow)
		{
			return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadingEventTaken") ? null : new ReadingEventTakenRow(c1DataRow);
		}
		public C1DataRow Row { get { return _c1DataRow; }}
		public static string TableViewName { get { return "ReadingEventTaken"; }}
		public int ReadingEventTakenKey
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
			get
			{
				return "ReadingEventTakenKey";
			}
		}
		/// <summary>
		/// Column 1 holds the key of the owning ReadingEventTiming row; GetReadingEventTimingRow
		/// resolves the parent through the named relation rather than reading this value.
		/// </summary>
		public int ReadingEventTimingKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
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
			get
			{
				return "ReadingEventTimingKey";
			}
		}
		/// <summary>
		/// Flag read and written through the indexer, like the other flags in this set; test
		/// IsTakenFlagNull first when the flag can be empty.
		/// </summary>
		public bool TakenFlag
		{
			get
			{
				return (bool)_c1DataRow[2];
			}
			set
			{
				_c1DataRow[2] = value;
			}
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
			get
			{
				return "TakenFlag";
			}
		}
		public int ReadingPlanTypeKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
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
			get
			{
				return "ReadingPlanTypeKey";
			}
		}
		public string ReadingNotes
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
			get
			{
				return "ReadingNotes";
			}
		}
		/// <summary>
		/// Column 5 cast to float; when the value comes back as a boxed object, this is an unboxing
		/// cast, which works only if the stored value is a Single, so a column held as another
		/// numeric type would not read through this property.
		/// </summary>
		public float ReadingValue
		{
			get
			{
				return (float)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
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
			get
			{
				return "ReadingValue";
			}
		}
		/// <summary>
		/// Reverse of ReadingEventTimingRow.GetReadingEventTakenRows; returns null when the row has
		/// no parent under that relation.
		/// </summary>
		public ReadingEventTimingRow GetReadingEventTimingRow()
		{
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ReadingEventTiming - ReadingEventTaken");
			return c1DataRow == null ? null : new ReadingEventTimingRow(c1DataRow);
		}
	}
	/// <summary>
	/// Wraps a row of ReadingEventTiming, which sits between ReadingEvents as its parent and three
	/// child tables: ReadingEventTaken, ReadEvent_Timing_Info and ReadEvent_ReadingType.
	/// </summary>
	public class ReadingEventTimingRow
	{
		private C1DataRow _c1DataRow;
		internal ReadingEventTimingRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		public static ReadingEventTimingRow Obj(C1DataRow c1DataRow)
		{
			return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadingEventTiming") ? null : new ReadingEventTimingRow(c1DataRow);
		}
		public C1DataRow Row { get { return _c1DataRow; }}
		public static string TableViewName { get { return "ReadingEventTiming"; }}
		public int ReadingEventTimingKey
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
			get
			{
				return "ReadingEventTimingKey";
			}
		}
		/// <summary>
		/// Column 1 holds the parent event's key; GetReadingEventsRow walks the named relation
		/// rather than reading this column.
		/// </summary>
		public int ReadingEventKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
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
			get
			{
				return "ReadingEventKey";
			}
		}
		/// <summary>
		/// A single DateTime column for the time, unlike ReadingEventsRow, which splits date and
		/// time across two columns.
		/// </summary>
		public DateTime ReadingTime
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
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
			get
			{
				return "ReadingTime";
			}
		}
		/// <summary>
		/// Flag in column 3, read and written through the indexer like GoalFlag and TakenFlag.
		/// </summary>
		public bool ActiveFlag
		{
			get
			{
				return (bool)_c1DataRow[3];
			}
			set
			{
				_c1DataRow[3] = value;
			}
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
			get
			{
				return "ActiveFlag";
			}
		}
		public string Notes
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
		/// <summary>
		/// Column 5; ReadEvent_Timing has a column of the same name at index 0.
		/// </summary>
		public int ReadingPlanTimingKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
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
			get
			{
				return "ReadingPlanTimingKey";
			}
		}
		/// <summary>
		/// Parent lookup through the same relation string that
		/// ReadingEventsRow.GetReadingEventTimingRows uses for children; null when there is no
		/// parent.
		/// </summary>
		public ReadingEventsRow GetReadingEventsRow()
		{
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ReadingEvents - ReadingEventTiming");
			return c1DataRow == null ? null : new ReadingEventsRow(c1DataRow);
		}
		/// <summary>
		/// Children in the ReadingEventTaken table, wrapped without the rowset check in Obj; an
		/// empty array when there are none.
		/// </summary>
		public ReadingEventTakenRow[] GetReadingEventTakenRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ReadingEventTiming - ReadingEventTaken");
			int len = c1DataRows.Length;
			ReadingEventTakenRow[] childRows = new ReadingEventTakenRow[len];
			for (int i = 0; i < len; i++)
			{
				childRows[i] = new ReadingEventTakenRow(c1DataRows[i]);
			} // end for each child row index
			return childRows;
		}
		public static string RelationNameReadingEventTiming___ReadingEventTaken
		{
			get
			{
				return "ReadingEventTiming - ReadingEventTaken";
			}
		}
		/// <summary>
		/// Child rows are wrapped with the ReadEvent_Timing_InfoRow constructor, using the same
		/// loop as the other child getters.
		/// </summary>
		public ReadEvent_Timing_InfoRow[] GetReadEvent_Timing_InfoRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ReadingEventTiming - ReadEvent_Timing_Info");
			int len = c1DataRows.Length;
			ReadEvent_Timing_InfoRow[] childRows = new ReadEvent_Timing_InfoRow[len];
			for (int i = 0; i < len; i++)
			{
				childRows[i] = new ReadEvent_Timing_InfoRow(c1DataRows[i]);
			} // end for each child row index
			return childRows;
		}
		public static string RelationNameReadingEventTiming___ReadEvent_Timing_Info
		{
			get
			{
				return "ReadingEventTiming - ReadEvent_Timing_Info";
			}
		}
		/// <summary>
		/// Same loop, this time for ReadEvent_ReadingType children.
		/// </summary>
		public ReadEvent_ReadingTypeRow[] GetReadEvent_ReadingTypeRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ReadingEventTiming - ReadEvent_ReadingType");
			int len = c1DataRows.Length;
			ReadEvent_ReadingTypeRow[] childRows = new ReadEvent_ReadingTypeRow[len];
			for (int i = 0; i < len; i++)
			{
				childRows[i] = new ReadEvent_ReadingTypeRow(c1DataRows[i]);
			} // end for each child row index
			return childRows;
		}
		public static string RelationNameReadingEventTiming___ReadEvent_ReadingType
		{
			get
			{
				return "ReadingEventTiming - ReadEvent_ReadingType";
			}
		}
	}
	/// <summary>
	/// Wraps ReadEvent_Timing rows, a child of ReadingEvents that carries a plan name, a day number
	/// and timing descriptions next to the keys; it navigates only up to its parent.
	/// </summary>
	public class ReadEvent_TimingRow
	{
		private C1DataRow _c1DataRow;
		internal ReadEvent_TimingRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		public static ReadEvent_TimingRow Obj(C1DataRow c1DataRow)
		{
			return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_Timing") ? null : new ReadEvent_TimingRow(c1DataRow);
		}
		public C1DataRow Row { get { return _c1DataRow; }}
		public static string TableViewName { get { return "ReadEvent_Timing"; }}
		/// <summary>
		/// Column 0 of this table, whereas the same-named column in ReadingEventTimingRow sits at
		/// index 5; indexes belong to each table and cannot be copied between classes.
		/// </summary>
		public int ReadingPlanTimingKey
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
		public bool IsReadingPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetReadingPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameReadingPlanTimingKey
		{
			get
			{
				return "ReadingPlanTimingKey";
			}
		}
		public int ReadingEventKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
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
			get
			{
				return "ReadingEventKey";
			}
		}
		public int ReadingPlanDayKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsReadingPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetReadingPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameReadingPlanDayKey
		{
			get
			{
				return "ReadingPlanDayKey";
			}
		}
		public string ReadingPlanName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsReadingPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetReadingPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameReadingPlanName
		{
			get
			{
				return "ReadingPlanName";
			}
		}
		/// <summary>
		/// Column 4 as an int; no range check is made, so any int is stored as given.
		/// </summary>
		public int DayNbr
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsDayNbrNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetDayNbrNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameDayNbr
		{
			get
			{
				return "DayNbr";
			}
		}
		public string ReadingTimingDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsReadingTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetReadingTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameReadingTimingDesc
		{
			get
			{
				return "ReadingTimingDesc";
			}
		}
		/// <summary>
		/// The property name uses underscores, while the column name in FieldNamePlan_Timing_Desc
		/// has spaces; use the FieldName value, not the property name, when addressing the column
		/// by name.
		/// </summary>
		public string Plan_Timing_Desc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		public bool IsPlan_Timing_DescNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		public void SetPlan_Timing_DescNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNamePlan_Timing_Desc
		{
			get
			{
				return "Plan Timing Desc";
			}
		}
		/// <summary>
		/// Reverse of ReadingEventsRow.GetReadEvent_TimingRows; null when no parent exists.
		/// </summary>
		public ReadingEventsRow GetReadingEventsRow()
		{
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ReadingEvents - ReadEvent_Timing");
			return c1DataRow == null ? null : new ReadingEventsRow(c1DataRow);
		}
	}
	/// <summary>
	/// Wraps ReadEvent_Athlete_Info rows, the top of the relation chain in this set: it is the
	/// parent of ReadingEvents and of ReadEvent_PlanDay and has no parent lookup of its own.
	/// </summary>
	public class ReadEvent_Athlete_InfoRow
	{
		private C1DataRow _c1DataRow;
		internal ReadEvent_Athlete_InfoRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		public static ReadEvent_Athlete_InfoRow Obj(C1DataRow c1DataRow)
		{
			return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_Athlete_Info") ? null : new ReadEvent_Athlete_InfoRow(c1DataRow);
		}
		public C1DataRow Row { get { return _c1DataRow; }}
		public static string TableViewName { get { return "ReadEvent_Athlete_Info"; }}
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
		/// <summary>
		/// Column 3 is named "Group Start Date", with spaces; see FieldNameGroup_Start_Date.
		/// </summary>
		public DateTime Group_Start_Date
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(3);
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
		public int AthleteKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameAthleteKey
		{
			get
			{
				return "AthleteKey";
			}
		}
		/// <summary>
		/// Returns every ReadingEvents row linked to this row through the relation that
		/// ReadingEventsRow.GetReadEvent_Athlete_InfoRow walks upward; an empty array when there
		/// are none.
		/// </summary>
		public ReadingEventsRow[] GetReadingEventsRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ReadEvent_Athlete_Info - ReadingEvents");
			int len = c1DataRows.Length;
			ReadingEventsRow[] childRows = new ReadingEventsRow[len];
			for (int i = 0; i < len; i++)
			{
				childRows[i] = new ReadingEventsRow(c1DataRows[i]);
			} // end for each child row index
			return childRows;
		}
		/// <summary>
		/// Must match the literal in GetReadingEventsRows and in
		/// ReadingEventsRow.GetReadEvent_Athlete_InfoRow.
		/// </summary>
		public static string RelationNameReadEvent_Athlete_Info___ReadingEvents
		{
			get
			{
				return "ReadEvent_Athlete_Info - ReadingEvents";
			}
		}
		/// <summary>
		/// Same loop for ReadEvent_PlanDay children, each wrapped with that class's constructor.
		/// </summary>
		public ReadEvent_PlanDayRow[] GetReadEvent_PlanDayRows()
		{
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("ReadEvent_Athlete_Info - ReadEvent_PlanDay");
			int len = c1DataRows.Length;
			ReadEvent_PlanDayRow[] childRows = new ReadEvent_PlanDayRow[len];
			for (int i = 0; i < len; i++)
			{
				childRows[i] = new ReadEvent_PlanDayRow(c1DataRows[i]);
			} // end for each child row index
			return childRows;
		}
		public static string RelationNameReadEvent_Athlete_Info___ReadEvent_PlanDay
		{
			get
			{
				return "ReadEvent_Athlete_Info - ReadEvent_PlanDay";
			}
		}
	}
	/// <summary>
	/// Wraps ReadEvent_status rows, a key-and-description table with no relation navigators in this
	/// class.
	/// </summary>
	public class ReadEvent_statusRow
	{
		private C1DataRow _c1DataRow;
		internal ReadEvent_statusRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		public static ReadEvent_statusRow Obj(C1DataRow c1DataRow)
		{
			return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_status") ? null : new ReadEvent_statusRow(c1DataRow);
		}
		public C1DataRow Row { get { return _c1DataRow; }}
		public static string TableViewName { get { return "ReadEvent_status"; }}
		/// <summary>
		/// Column 0 is named EvenStatusKey here, in both the property and FieldNameEvenStatusKey,
		/// while ReadingEventsRow names its column EventStatusKey; code that matches the two by
		/// name has to use the spellings as they stand.
		/// </summary>
		public int EvenStatusKey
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
		public bool IsEvenStatusKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetEvenStatusKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameEvenStatusKey
		{
			get
			{
				return "EvenStatusKey";
			}
		}
		/// <summary>
		/// Column 1, a string description read without a null check; call IsEventStatusDescNull
		/// first when it can be empty.
		/// </summary>
		public string EventStatusDesc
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
		public bool IsEventStatusDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetEventStatusDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameEventStatusDesc
		{
			get
			{
				return "EventStatusDesc";
			}
		}
	}
	/// <summary>
	/// Wraps ReadEvent_Event_Info rows, a child of ReadingEvents keyed by ReadingEventKey that
	/// carries a plan day name.
	/// </summary>
	public class ReadEvent_Event_InfoRow
	{
		private C1DataRow _c1DataRow;
		internal ReadEvent_Event_InfoRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		public static ReadEvent_Event_InfoRow Obj(C1DataRow c1DataRow)
		{
			return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_ReadingEvents", "ReadEvent_Event_Info") ? null : new ReadEvent_Event_InfoRow(c1DataRow);
		}
		public C1DataRow Row { get { return _c1DataRow; }}
		public static string TableViewName { get { return "ReadEvent_Event_Info"; }}
		public int ReadingEventKey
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
			get
			{
				return "ReadingEventKey";
			}
		}
		/// <summary>
		/// Column 1 is named "Plan Day Name", with spaces, in the rowset.
		/// </summary>
		public string Plan_Day_Name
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
		public bool IsPlan_Day_NameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetPlan_Day_NameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNamePlan_Day_Name
		{
			get
			{
				return "Plan Day Name";
			}
		}
		/// <summary>
		/// Parent lookup through "ReadingEvents - ReadEvent_Event_Info", the same string that
		/// ReadingEventsRow.GetReadEvent_Event_InfoRows uses; null when there is no parent.
		/// </summary>
		public ReadingEventsRow GetReadingEventsRow()
		{
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ReadingEvents - ReadEvent_Event_Info");
			return c1DataRow == null ? null : new ReadingEventsRow(c1DataRow);
		}
	}
}
