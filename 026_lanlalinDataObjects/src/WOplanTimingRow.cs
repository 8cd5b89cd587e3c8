/*
 * Wraps one row of the WOplanTiming rowset. This rowset sits between WOPlans above it and three
 * child tables below it. The accessors read and write seven columns by position, with a null test
 * and a null setter for each column. GetWOPlansRow walks up one relation, and the three array
 * getters walk down to WOEvents, WOplan_Info and WOPlanExercises rows. Each relation string
 * matches the one used by the wrapper at its other end.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects
{
	public class WOplanTimingRow
	{
		/// <summary>
		/// The wrapped row. Every accessor reads and writes through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal WOplanTimingRow(C1.Data.C1DataRow value)
		{
			this._c1DataRow = value;
		}
		/// <summary>
		/// Returns null for a null row or for a row whose rowset name is not WOplanTiming.
		/// </summary>
		public static WOplanTimingRow Obj(C1.Data.C1DataRow value)
		{
			if ((value == null) || (!value.CheckFullRowsetName("", "WOplanTiming")))
			{
				return null;
			}
			return new WOplanTimingRow(value);
		}
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}
		public static String TableName
		{
			get
			{
				return "WOplanTiming";
			}
		}
		/// <summary>
		/// The column indexes 0 to 6 are fixed in the accessors and must follow the rowset's column
		/// order.
		/// </summary>
		public int WOplanTimingKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsWOplanTimingKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOplanTimingKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static String FieldNameWOplanTimingKey
		{
			get
			{
				return "WOplanTimingKey";
			}
		}
		/// <summary>
		/// This column is named WOplanKey here, while WOPlansRow spells its key WOPlankey. Each
		/// FieldName property returns its own spelling as written.
		/// </summary>
		public int WOplanKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsWOplanKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOplanKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static String FieldNameWOplanKey
		{
			get
			{
				return "WOplanKey";
			}
		}
		public int WorkoutTimingKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsWorkoutTimingKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetWorkoutTimingKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static String FieldNameWorkoutTimingKey
		{
			get
			{
				return "WorkoutTimingKey";
			}
		}
		/// <summary>
		/// Column 3 is a plain int, and no range is checked when it is set.
		/// </summary>
		public int DayNbr
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsDayNbrNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetDayNbrNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static String FieldNameDayNbr
		{
			get
			{
				return "DayNbr";
			}
		}
		/// <summary>
		/// Column 4 uses a reference cast to string. A stored value that is not a string throws
		/// InvalidCastException.
		/// </summary>
		public string Notes
		{
			get
			{
				return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsNotesNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetNotesNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static String FieldNameNotes
		{
			get
			{
				return "Notes";
			}
		}
		/// <summary>
		/// Column 5 unboxes to bool.
		/// </summary>
		public bool ActiveFlag
		{
			get
			{
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static String FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}
		/// <summary>
		/// Column 6 is the highest index used in this class.
		/// </summary>
		public int WeekPatternKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
		public bool IsWeekPatternKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}
		public void SetWeekPatternKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}
		public static String FieldNameWeekPatternKey
		{
			get
			{
				return "WeekPatternKey";
			}
		}
		/// <summary>
		/// Uses WOPlans - WOplanTiming, the same relation that WOPlansRow.GetWOplanTimingRows walks
		/// down. It returns null when the row has no parent plan.
		/// </summary>
		public WOPlansRow GetWOPlansRow()
		{
			C1.Data.C1DataRow row0 = this._c1DataRow.GetParentRow("WOPlans - WOplanTiming");
			if (row0 == null)
			{
				return null;
			}
			return new WOPlansRow(row0);
		}
		/// <summary>
		/// Wraps the WOEvents children in the order that GetChildRows returns them. With no child
		/// rows, the result is an empty array.
		/// </summary>
		public WOEventsRow[] GetWOEventsRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOplanTiming - WOEvents");
			int len0 = (rows0.Length);
			WOEventsRow[] ret0 = new WOEventsRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOEventsRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOplanTiming___WOEvents
		{
			get
			{
				return "WOplanTiming - WOEvents";
			}
		}
		public WOplan_InfoRow[] GetWOplan_InfoRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOplanTiming - WOplan_Info");
			int len0 = (rows0.Length);
			WOplan_InfoRow[] ret0 = new WOplan_InfoRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOplan_InfoRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOplanTiming___WOplan_Info
		{
			get
			{
				return "WOplanTiming - WOplan_Info";
			}
		}
		/// <summary>
		/// This is the downward end of the relation that WOPlanExercisesRow.GetWOplanTimingRow
		/// reads upward. Each child is wrapped through the internal WOPlanExercisesRow constructor,
		/// so no rowset name check is made.
		/// </summary>
		public WOPlanExercisesRow[] GetWOPlanExercisesRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOplanTiming - WOPlanExercises");
			int len0 = (rows0.Length);
			WOPlanExercisesRow[] ret0 = new WOPlanExercisesRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOPlanExercisesRow(rows0[idx0]);
			}
			return ret0;
		}
		/// <summary>
		/// Returns the same literal that GetWOPlanExercisesRows passes to GetChildRows, so the two
		/// must change together.
		/// </summary>
		public static String RelationNameWOplanTiming___WOPlanExercises
		{
			get
			{
				return "WOplanTiming - WOPlanExercises";
			}
		}
	}
}
