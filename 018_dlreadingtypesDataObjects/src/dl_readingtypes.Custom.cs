/*
 * Wraps rows of a C1.Data data set in typed classes, one per table, so callers read and write
 * columns as properties instead of by position. Each wrapper holds only a reference to its
 * C1DataRow. Every column property, null test and null setter goes straight to that row by a fixed
 * column ordinal, so a change lands in the shared row at once and any other wrapper around the
 * same row sees it. Obj is the checked way to get a wrapper: it gives one only for a row of the
 * matching table. Relation methods walk to parent or child rows by relation name and wrap what
 * they find.
 */
using System;
using C1.Data;

namespace dl_readingtypes.DataObjects
{
	/// <summary>
	/// Typed view of a ReadEvent_ReadingType row with eleven columns at ordinals 0 to 10, plus a
	/// link to its ReadingEventTiming parent.
	/// </summary>
	public class ReadEvent_ReadingTypeRow
	{
		/// <summary>
		/// The wrapper's only state. It is assigned only in the constructor, so the wrapper stays
		/// bound to one row for its whole life.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// This constructor does no table check, so code in this assembly can wrap any row with it.
		/// Callers outside the assembly must go through Obj.
		/// </summary>
		internal ReadEvent_ReadingTypeRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null for a null row, and for a row that fails CheckFullRowsetName against
		/// ReadEvent_ReadingType, so callers must test the result before use. The literal here must
		/// match TableName; renaming one without the other makes Obj reject every row.
		/// </summary>
		public static ReadEvent_ReadingTypeRow Obj(C1.Data.C1DataRow c1drow)
		{
			if (c1drow == null || (!c1drow.CheckFullRowsetName("", "ReadEvent_ReadingType")))
			{
				return null;
			}
			return new ReadEvent_ReadingTypeRow(c1drow);
		}
		
		/// <summary>
		/// Exposes the underlying row so it can be handed to C1.Data calls or to another class's
		/// Obj.
		/// </summary>
		public C1.Data.C1DataRow Row { get {return _c1DataRow;} }
		
		/// <summary>
		/// Same literal that Obj checks against.
		/// </summary>
		public static string TableName { get {return "ReadEvent_ReadingType";} }
		
		/// <summary>
		/// Column 0. The getter reads through GetFieldValueNotNull and casts straight to int with
		/// no null test of its own, so call IsReadingPlanTypeKeyNull first when the column may be
		/// empty. The ordinal must match the column's position in this table. For example,
		/// ReadingPlanTimingKey is ordinal 2 here but 0 in ReadEvent_TimingRow and
		/// ReadEvent_TypeRow, so accessors can't be copied between classes without renumbering.
		/// </summary>
		public int ReadingPlanTypeKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		public bool IsReadingPlanTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		/// <summary>
		/// The int setter has no way to pass null, so this method is how the column is cleared.
		/// </summary>
		public void SetReadingPlanTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		/// <summary>
		/// Each FieldName property returns the column's name as text and carries no ordinal. If
		/// columns are reordered, the indexes in the accessors change but these strings do not.
		/// </summary>
		public static string FieldNameReadingPlanTypeKey { get {return "ReadingPlanTypeKey";} }
		
		public int ReadingEventTimingKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		public bool IsReadingEventTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetReadingEventTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameReadingEventTimingKey { get {return "ReadingEventTimingKey";} }
		
		public int ReadingPlanTimingKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		public bool IsReadingPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetReadingPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameReadingPlanTimingKey { get {return "ReadingPlanTimingKey";} }
		
		public int ReadingPlanDayKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		public bool IsReadingPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetReadingPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameReadingPlanDayKey { get {return "ReadingPlanDayKey";} }
		
		public int ReadingEventKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}

		public bool IsReadingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetReadingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameReadingEventKey { get {return "ReadingEventKey";} }
		
		/// <summary>
		/// Column 5, cast to string. The same rule applies as for the int columns:
		/// IsReadingPlanNameNull tells an empty column apart from a stored value.
		/// </summary>
		public string ReadingPlanName
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}

		public bool IsReadingPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetReadingPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameReadingPlanName { get {return "ReadingPlanName";} }
		
		/// <summary>
		/// Column 6. Like the other keys, it is read and written as a plain int, so a null column
		/// must be tested with IsDayNbrNull rather than read.
		/// </summary>
		public int DayNbr
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}

		public bool IsDayNbrNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetDayNbrNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameDayNbr { get {return "DayNbr";} }
		
		public string ReadingTimingDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(7);}
			set {_c1DataRow.SetFieldValue(7, value);}
		}

		public bool IsReadingTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetReadingTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameReadingTimingDesc { get {return "ReadingTimingDesc";} }
		
		public string UOMDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(8);}
			set {_c1DataRow.SetFieldValue(8, value);}
		}

		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameUOMDesc { get {return "UOMDesc";} }
		
		public string ReadingTypeDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(9);}
			set {_c1DataRow.SetFieldValue(9, value);}
		}

		public bool IsReadingTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetReadingTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameReadingTypeDesc { get {return "ReadingTypeDesc";} }
		
		/// <summary>
		/// The column's real name contains spaces, which an identifier can't, so the underscores
		/// here stand in for them.
		/// </summary>
		public string Reading__Type
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(10);}
			set {_c1DataRow.SetFieldValue(10, value);}
		}

		public bool IsReading__TypeNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetReading__TypeNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}
		
		/// <summary>
		/// Returns the column name with two spaces between the words. Use this text, not the
		/// property name, wherever the actual column name is needed.
		/// </summary>
		public static string FieldNameReading__Type { get {return "Reading  Type";} }
		
		/// <summary>
		/// Follows the "ReadingEventTiming - ReadEvent_ReadingType" relation to the parent row and
		/// wraps it, or returns null when GetParentRow finds no parent. The parent is wrapped
		/// through its constructor, not Obj, so no table-name check is made on it. The relation
		/// string must match the relation's name exactly, spaces and hyphen included.
		/// </summary>
		public ReadingEventTimingRow GetReadingEventTimingRow()
		{
			C1.Data.C1DataRow parent = _c1DataRow.GetParentRow("ReadingEventTiming - ReadEvent_ReadingType");
			return parent == null ? null : new ReadingEventTimingRow(parent);
		}

	}
	
	/// <summary>
	/// Typed view of a ReadEvent_status row with two columns: a key at ordinal 0 and a description
	/// at ordinal 1. It has no relation methods.
	/// </summary>
	public class ReadEvent_statusRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ReadEvent_statusRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Same checked factory as the other classes, tested against the ReadEvent_status name; it
		/// returns null for a null or foreign row.
		/// </summary>
		public static ReadEvent_statusRow Obj(C1.Data.C1DataRow c1drow)
		{
			if (c1drow == null || (!c1drow.CheckFullRowsetName("", "ReadEvent_status")))
			{
				return null;
			}
			return new ReadEvent_statusRow(c1drow);
		}
		
		public C1.Data.C1DataRow Row { get {return _c1DataRow;} }
		
		public static string TableName { get {return "ReadEvent_status";} }
		
		/// <summary>
		/// The property and FieldNameEvenStatusKey use the same spelling, so the property name and
		/// the returned column name agree.
		/// </summary>
		public int EvenStatusKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		public bool IsEvenStatusKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetEvenStatusKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameEvenStatusKey { get {return "EvenStatusKey";} }
		
		/// <summary>
		/// Column 1, cast to string. The description can be empty in the row, so check
		/// IsEventStatusDescNull before reading it.
		/// </summary>
		public string EventStatusDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		public bool IsEventStatusDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetEventStatusDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameEventStatusDesc { get {return "EventStatusDesc";} }
		
	}
	
	/// <summary>
	/// Typed view of a ReadEvent_Timing row with seven columns at ordinals 0 to 6, plus a link to
	/// its ReadingEvents parent.
	/// </summary>
	public class ReadEvent_TimingRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ReadEvent_TimingRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Same null-or-wrong-table rule as the other Obj methods, checked against
		/// ReadEvent_Timing.
		/// </summary>
		public static ReadEvent_TimingRow Obj(C1.Data.C1DataRow c1drow)
		{
			if (c1drow == null || (!c1drow.CheckFullRowsetName("", "ReadEvent_Timing")))
			{
				return null;
			}
			return new ReadEvent_TimingRow(c1drow);
		}
		
		public C1.Data.C1DataRow Row { get {return _c1DataRow;} }
		
		public static string TableName { get {return "ReadEvent_Timing";} }
		
		/// <summary>
		/// Column 0 in this table. Each class numbers its own columns, so the same key name can sit
		/// at a different ordinal in each table.
		/// </summary>
		public int ReadingPlanTimingKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		public bool IsReadingPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetReadingPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameReadingPlanTimingKey { get {return "ReadingPlanTimingKey";} }
		
		public int ReadingEventKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		public bool IsReadingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetReadingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameReadingEventKey { get {return "ReadingEventKey";} }
		
		public int ReadingPlanDayKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		public bool IsReadingPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetReadingPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameReadingPlanDayKey { get {return "ReadingPlanDayKey";} }
		
		public string ReadingPlanName
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		public bool IsReadingPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetReadingPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameReadingPlanName { get {return "ReadingPlanName";} }
		
		/// <summary>
		/// Column 4 here, but 6 in ReadEvent_ReadingTypeRow and 3 in ReadEvent_TypeRow.
		/// </summary>
		public int DayNbr
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}

		public bool IsDayNbrNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetDayNbrNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameDayNbr { get {return "DayNbr";} }
		
		public string ReadingTimingDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}

		public bool IsReadingTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetReadingTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameReadingTimingDesc { get {return "ReadingTimingDesc";} }
		
		/// <summary>
		/// Underscores replace the spaces in the column name returned by FieldNamePlan_Timing_Desc.
		/// </summary>
		public string Plan_Timing_Desc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}

		public bool IsPlan_Timing_DescNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetPlan_Timing_DescNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNamePlan_Timing_Desc { get {return "Plan Timing Desc";} }
		
		/// <summary>
		/// Walks the "ReadingEvents - ReadEvent_Timing" relation to the parent and wraps it through
		/// its constructor. It returns null when there is no parent row.
		/// </summary>
		public ReadingEventsRow GetReadingEventsRow()
		{
			C1.Data.C1DataRow parent = _c1DataRow.GetParentRow("ReadingEvents - ReadEvent_Timing");
			return parent == null ? null : new ReadingEventsRow(parent);
		}

	}
	
	/// <summary>
	/// Typed view of a ReadEvent_Timing_Info row with three columns at ordinals 0 to 2, plus a link
	/// to its ReadingEventTiming parent.
	/// </summary>
	public class ReadEvent_Timing_InfoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ReadEvent_Timing_InfoRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Checked factory for the ReadEvent_Timing_Info table. A null or foreign row gives null
		/// rather than a wrapper.
		/// </summary>
		public static ReadEvent_Timing_InfoRow Obj(C1.Data.C1DataRow c1drow)
		{
			if (c1drow == null || (!c1drow.CheckFullRowsetName("", "ReadEvent_Timing_Info")))
			{
				return null;
			}
			return new ReadEvent_Timing_InfoRow(c1drow);
		}
		
		public C1.Data.C1DataRow Row { get {return _c1DataRow;} }
		
		public static string TableName { get {return "ReadEvent_Timing_Info";} }
		
		public int ReadingEventTimingKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		public bool IsReadingEventTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetReadingEventTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameReadingEventTimingKey { get {return "ReadingEventTimingKey";} }
		
		public string ReadingTimingDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		public bool IsReadingTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetReadingTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameReadingTimingDesc { get {return "ReadingTimingDesc";} }
		
		/// <summary>
		/// Column 2. The identifier's underscore stands for the space in the column name returned
		/// by FieldNameTiming_Info.
		/// </summary>
		public string Timing_Info
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		public bool IsTiming_InfoNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetTiming_InfoNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameTiming_Info { get {return "Timing Info";} }
		
		/// <summary>
		/// ReadEvent_ReadingTypeRow and this class both reach a ReadingEventTimingRow, each through
		/// its own relation name. The name chooses which relation GetParentRow follows, so the two
		/// strings are not interchangeable. A missing parent gives null.
		/// </summary>
		public ReadingEventTimingRow GetReadingEventTimingRow()
		{
			C1.Data.C1DataRow parent = _c1DataRow.GetParentRow("ReadingEventTiming - ReadEvent_Timing_Info");
			return parent == null ? null : new ReadingEventTimingRow(parent);
		}

	}
	
	/// <summary>
	/// Typed view of a ReadEvent_Type row with nine columns at ordinals 0 to 8. It has no relation
	/// methods.
	/// </summary>
	public class ReadEvent_TypeRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ReadEvent_TypeRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Checked factory for ReadEvent_Type. It returns null for a null row or one from another
		/// table.
		/// </summary>
		public static ReadEvent_TypeRow Obj(C1.Data.C1DataRow c1drow)
		{
			if (c1drow == null || (!c1drow.CheckFullRowsetName("", "ReadEvent_Type")))
			{
				return null;
			}
			return new ReadEvent_TypeRow(c1drow);
		}
		
		public C1.Data.C1DataRow Row { get {return _c1DataRow;} }
		
		public static string TableName { get {return "ReadEvent_Type";} }
		
		/// <summary>
		/// Column 0 here. The getter casts with no null test, so pair it with
		/// IsReadingPlanTimingKeyNull when the column may be empty.
		/// </summary>
		public int ReadingPlanTimingKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		public bool IsReadingPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetReadingPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameReadingPlanTimingKey { get {return "ReadingPlanTimingKey";} }
		
		public int ReadingEventTimingKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		public bool IsReadingEventTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetReadingEventTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameReadingEventTimingKey { get {return "ReadingEventTimingKey";} }
		
		public string ReadingPlanName
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		public bool IsReadingPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetReadingPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameReadingPlanName { get {return "ReadingPlanName";} }
		
		public int DayNbr
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		public bool IsDayNbrNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetDayNbrNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameDayNbr { get {return "DayNbr";} }
		
		public string ReadingTimingDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}

		public bool IsReadingTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetReadingTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameReadingTimingDesc { get {return "ReadingTimingDesc";} }
		
		public string ReadingTypeDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}

		public bool IsReadingTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetReadingTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameReadingTypeDesc { get {return "ReadingTypeDesc";} }
		
		public string UOMDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}

		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameUOMDesc { get {return "UOMDesc";} }
		
		/// <summary>
		/// ReadingPlanDayKey and ReadingEventKey come last in this table, at ordinals 7 and 8. In
		/// ReadEvent_ReadingTypeRow they are 3 and 4.
		/// </summary>
		public int ReadingPlanDayKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(7);}
			set {_c1DataRow.SetFieldValue(7, value);}
		}

		public bool IsReadingPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetReadingPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameReadingPlanDayKey { get {return "ReadingPlanDayKey";} }
		
		public int ReadingEventKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(8);}
			set {_c1DataRow.SetFieldValue(8, value);}
		}

		public bool IsReadingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetReadingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameReadingEventKey { get {return "ReadingEventKey";} }
		
	}
	
	/// <summary>
	/// Typed view of a ReadingClasses row: a key, a description and five bool flags at ordinals 0
	/// to 6, plus access to its child ReadingTypes rows.
	/// </summary>
	public class ReadingClassesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal ReadingClassesRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Checked factory for ReadingClasses. It returns null for a null row or a row of another
		/// table.
		/// </summary>
		public static ReadingClassesRow Obj(C1.Data.C1DataRow c1drow)
		{
			if (c1drow == null || (!c1drow.CheckFullRowsetName("", "ReadingClasses")))
			{
				return null;
			}
			return new ReadingClassesRow(c1drow);
		}
		
		public C1.Data.C1DataRow Row { get {return _c1DataRow;} }
		
		public static string TableName { get {return "ReadingClasses";} }
		
		public int ReadingClassKey
		{
			get {return (int) _c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}

		public bool IsReadingClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetReadingClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameReadingClassKey { get {return "ReadingClassKey";} }
		
		public string ReadingClassDesc
		{
			get {return (string) _c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}

		public bool IsReadingClassDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetReadingClassDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameReadingClassDesc { get {return "ReadingClassDesc";} }
		
		/// <summary>
		/// Bool columns are cast straight to bool, so the matching IsNull check is needed before
		/// reading a column that may be empty.
		/// </summary>
		public bool ReadingClassActiveFlag
		{
			get {return (bool) _c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}

		public bool IsReadingClassActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetReadingClassActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameReadingClassActiveFlag { get {return "ReadingClassActiveFlag";} }
		
		public bool MeasurementsFlag
		{
			get {return (bool) _c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}

		public bool IsMeasurementsFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		/// <summary>
		/// The bool setter can't store null, so clearing a flag to empty goes through this method
		/// rather than the setter.
		/// </summary>
		public void SetMeasurementsFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameMeasurementsFlag { get {return "MeasurementsFlag";} }
		
		public bool VitalSignsFlag
		{
			get {return (bool) _c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}

		public bool IsVitalSignsFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetVitalSignsFlagNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameVitalSignsFlag { get {return "VitalSignsFlag";} }
		
		public bool BloodAnalysisFlag
		{
			get {return (bool) _c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}

		public bool IsBloodAnalysisFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetBloodAnalysisFlagNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameBloodAnalysisFlag { get {return "BloodAnalysisFlag";} }
		
		public bool SkinfoldFlag
		{
			get {return (bool) _c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}

		public bool IsSkinfoldFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetSkinfoldFlagNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameSkinfoldFlag { get {return "SkinfoldFlag";} }
		
		/// <summary>
		/// Gets the child rows over the "ReadingClasses - ReadingTypes" relation and wraps each one
		/// in order, so index i of the result matches index i of GetChildRows. When there are no
		/// children, count is 0 and an empty array is returned. Children are wrapped by
		/// constructor, which skips the table check Obj would make.
		/// </summary>
		public ReadingTypesRow[] GetReadingTypesRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("ReadingClasses - ReadingTypes");
			int count = childRows.Length;
			ReadingTypesRow[] childDataObjects = new ReadingTypesRow[count];
			for (int i = 0; i < count; i++)
			{
				childDataObjects[i] = new ReadingTypesRow(childRows[i]);
			}
			return childDataObjects;
		}
		
		/// <summary>
		/// Returns the same relation-name literal that GetReadingTypesRows uses, so the two must be
		/// changed together. In the identifier, three underscores replace the name's " - ".
		/// </summary>
		public static string RelationNameReadingClasses___ReadingTypes { get {return "ReadingClasses - ReadingTypes";} }
		
	}
}
