/*
 * Gives typed access to one row of the WOPlans rowset. It covers eight columns read and written by
 * index, a null test and a null setter for each column, and three child collections reached by
 * relation name. Each child getter wraps the related rows in new objects, one per row, in the
 * order the row returns them. This class has no parent getter; WOplanTimingRow.GetWOPlansRow walks
 * back up to it. Obj is the checked way in and returns null for a row from any other rowset.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects
{
	public class WOPlansRow
	{
		/// <summary>
		/// The wrapped row. It holds all field values; the wrapper stores nothing else.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal WOPlansRow(C1.Data.C1DataRow value)
		{
			this._c1DataRow = value;
		}
		/// <summary>
		/// Checks both for null and for the WOPlans rowset name before wrapping. A caller must
		/// handle a null result.
		/// </summary>
		public static WOPlansRow Obj(C1.Data.C1DataRow value)
		{
			if ((value == null) || (!value.CheckFullRowsetName("", "WOPlans")))
			{
				return null;
			}
			return new WOPlansRow(value);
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
				return "WOPlans";
			}
		}
		/// <summary>
		/// This field name is spelled WOPlankey with a lower-case k. FieldNameWOPlankey returns
		/// that spelling, while WOplanTimingRow names its own column WOplanKey.
		/// </summary>
		public int WOPlankey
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
		public bool IsWOPlankeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOPlankeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static String FieldNameWOPlankey
		{
			get
			{
				return "WOPlankey";
			}
		}
		/// <summary>
		/// String columns use a reference cast, so a stored value that is not a string throws
		/// InvalidCastException.
		/// </summary>
		public string WOPlanTitle
		{
			get
			{
				return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsWOPlanTitleNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOPlanTitleNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static String FieldNameWOPlanTitle
		{
			get
			{
				return "WOPlanTitle";
			}
		}
		public bool ActiveFlag
		{
			get
			{
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static String FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}
		public int WorkoutTypeKey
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
		public bool IsWorkoutTypeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetWorkoutTypeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static String FieldNameWorkoutTypeKey
		{
			get
			{
				return "WorkoutTypeKey";
			}
		}
		/// <summary>
		/// Column 4 is a plain int. Nothing here checks its range or unit on set.
		/// </summary>
		public int WOPlanDuration
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsWOPlanDurationNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetWOPlanDurationNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static String FieldNameWOPlanDuration
		{
			get
			{
				return "WOPlanDuration";
			}
		}
		public string WOPlanDesc
		{
			get
			{
				return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsWOPlanDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetWOPlanDescNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static String FieldNameWOPlanDesc
		{
			get
			{
				return "WOPlanDesc";
			}
		}
		/// <summary>
		/// Column 6 is unboxed to System.DateTime, so the stored value must be a boxed DateTime.
		/// </summary>
		public DateTime CreationDate
		{
			get
			{
				return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
		public bool IsCreationDateNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}
		public void SetCreationDateNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}
		public static String FieldNameCreationDate
		{
			get
			{
				return "CreationDate";
			}
		}
		/// <summary>
		/// Column 7 is the last index used. A new column needs its own index here, and the index
		/// must match its position in the rowset.
		/// </summary>
		public int WeekFrequencyKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(7, value);
			}
		}
		public bool IsWeekFrequencyKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(7);
		}
		public void SetWeekFrequencyKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(7);
		}
		public static String FieldNameWeekFrequencyKey
		{
			get
			{
				return "WeekFrequencyKey";
			}
		}
		/// <summary>
		/// Builds an array exactly as long as the child row list and wraps each row through the
		/// MaxLoadReadEventsRow constructor, not through Obj. With no child rows the result is an
		/// empty array.
		/// </summary>
		public MaxLoadReadEventsRow[] GetMaxLoadReadEventsRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOPlans - MaxLoadReadEvents");
			int len0 = (rows0.Length);
			MaxLoadReadEventsRow[] ret0 = new MaxLoadReadEventsRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new MaxLoadReadEventsRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOPlans___MaxLoadReadEvents
		{
			get
			{
				return "WOPlans - MaxLoadReadEvents";
			}
		}
		public WOpl_PatternRow[] GetWOpl_PatternRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOPlans - WOpl_Pattern");
			int len0 = (rows0.Length);
			WOpl_PatternRow[] ret0 = new WOpl_PatternRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOpl_PatternRow(rows0[idx0]);
			}
			return ret0;
		}
		public static String RelationNameWOPlans___WOpl_Pattern
		{
			get
			{
				return "WOPlans - WOpl_Pattern";
			}
		}
		/// <summary>
		/// This is the downward end of the WOPlans - WOplanTiming relation, whose upward end is
		/// WOplanTimingRow.GetWOPlansRow.
		/// </summary>
		public WOplanTimingRow[] GetWOplanTimingRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOPlans - WOplanTiming");
			int len0 = (rows0.Length);
			WOplanTimingRow[] ret0 = new WOplanTimingRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOplanTimingRow(rows0[idx0]);
			}
			return ret0;
		}
		/// <summary>
		/// Returns the same literal that GetWOplanTimingRows passes to GetChildRows, so the two
		/// must change together.
		/// </summary>
		public static String RelationNameWOPlans___WOplanTiming
		{
			get
			{
				return "WOPlans - WOplanTiming";
			}
		}
	}
}
