/*
 * Wraps one row of the WOPlanWorkDistance rowset. It gives typed access to four columns by
 * position, a null test and a null setter for each column, and two parent rows reached through
 * named relations. Obj checks the rowset name before wrapping, while the internal constructor does
 * not.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects
{
	public class WOPlanWorkDistanceRow
	{
		/// <summary>
		/// The wrapped row. Every getter and setter in this class goes through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal WOPlanWorkDistanceRow(C1.Data.C1DataRow value)
		{
			this._c1DataRow = value;
		}
		/// <summary>
		/// Returns null for a null row or for a row from any rowset other than WOPlanWorkDistance.
		/// </summary>
		public static WOPlanWorkDistanceRow Obj(C1.Data.C1DataRow value)
		{
			if ((value == null) || (!value.CheckFullRowsetName("", "WOPlanWorkDistance")))
			{
				return null;
			}
			return new WOPlanWorkDistanceRow(value);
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
				return "WOPlanWorkDistance";
			}
		}
		/// <summary>
		/// The column indexes 0 to 3 are fixed in the accessors, so the rowset's columns must stay
		/// in that order.
		/// </summary>
		public int WOplanWorkDistanceKey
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
		public bool IsWOplanWorkDistanceKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOplanWorkDistanceKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static String FieldNameWOplanWorkDistanceKey
		{
			get
			{
				return "WOplanWorkDistanceKey";
			}
		}
		public int WOPlanExerciseKey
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
		public bool IsWOPlanExerciseKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOPlanExerciseKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}
		public static String FieldNameWOPlanExerciseKey
		{
			get
			{
				return "WOPlanExerciseKey";
			}
		}
		public int WorkDistanceKey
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
		public bool IsWorkDistanceKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}
		public void SetWorkDistanceKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}
		public static String FieldNameWorkDistanceKey
		{
			get
			{
				return "WorkDistanceKey";
			}
		}
		/// <summary>
		/// Column 3 unboxes to bool, while the three key columns before it unbox to int.
		/// </summary>
		public bool ActiveFlag
		{
			get
			{
				return ((bool)(this._c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static String FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}
		/// <summary>
		/// Both parent getters return null, not an empty wrapper, when GetParentRow finds no parent
		/// row.
		/// </summary>
		public ExerciseWorkDistanceRow GetExerciseWorkDistanceRow()
		{
			C1.Data.C1DataRow row0 = this._c1DataRow.GetParentRow("ExerciseWorkDistance - WOPlanWorkDistance");
			if (row0 == null)
			{
				return null;
			}
			return new ExerciseWorkDistanceRow(row0);
		}
		/// <summary>
		/// Uses the relation name WOPlanExercises - WOPlanWorkDistance, which is the same string
		/// WOPlanExercisesRow uses to walk down to these rows.
		/// </summary>
		public WOPlanExercisesRow GetWOPlanExercisesRow()
		{
			C1.Data.C1DataRow row0 = this._c1DataRow.GetParentRow("WOPlanExercises - WOPlanWorkDistance");
			if (row0 == null)
			{
				return null;
			}
			return new WOPlanExercisesRow(row0);
		}
	}
}
