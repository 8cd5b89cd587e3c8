/*
 * Wraps one row of the WOplanSets rowset. It reads and writes seven columns by fixed index and
 * gives a null test and a null setter for each column. It links up to its WOPlanExercises parent
 * and down to WOEventSets children, both through named relations of the underlying row. Obj is the
 * checked factory, and the internal constructor is used by WOPlanExercisesRow when it wraps its
 * child rows.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects
{
	public class WOplanSetsRow
	{
		/// <summary>
		/// The wrapped row. All reads and writes go through it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal WOplanSetsRow(C1.Data.C1DataRow value)
		{
			this._c1DataRow = value;
		}
		/// <summary>
		/// Returns null for a null row or for a row outside the WOplanSets rowset; otherwise it
		/// returns a new wrapper.
		/// </summary>
		public static WOplanSetsRow Obj(C1.Data.C1DataRow value)
		{
			if ((value == null) || (!value.CheckFullRowsetName("", "WOplanSets")))
			{
				return null;
			}
			return new WOplanSetsRow(value);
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
				return "WOplanSets";
			}
		}
		/// <summary>
		/// The indexes 0 to 6 are hard-coded in the accessors and must follow the rowset's column
		/// order.
		/// </summary>
		public int WOPlanSetKey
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
		public bool IsWOPlanSetKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOPlanSetKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}
		public static String FieldNameWOPlanSetKey
		{
			get
			{
				return "WOPlanSetKey";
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
		/// <summary>
		/// Column 2 is a bool. The other columns in this class are ints, apart from Notes.
		/// </summary>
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
		/// <summary>
		/// WOplanSet and WOplanRest are plain ints in columns 3 and 4, and nothing here limits
		/// their range.
		/// </summary>
		public int WOplanSet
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
		public bool IsWOplanSetNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}
		public void SetWOplanSetNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}
		public static String FieldNameWOplanSet
		{
			get
			{
				return "WOplanSet";
			}
		}
		public int WOplanRest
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
		public bool IsWOplanRestNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}
		public void SetWOplanRestNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}
		public static String FieldNameWOplanRest
		{
			get
			{
				return "WOplanRest";
			}
		}
		public int IntensityKey
		{
			get
			{
				return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsIntensityKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}
		public void SetIntensityKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}
		public static String FieldNameIntensityKey
		{
			get
			{
				return "IntensityKey";
			}
		}
		/// <summary>
		/// Notes in column 6 uses a reference cast to string. A database null is tested with
		/// IsNotesNull and written with SetNotesNull.
		/// </summary>
		public string Notes
		{
			get
			{
				return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}
		public bool IsNotesNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}
		public void SetNotesNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}
		public static String FieldNameNotes
		{
			get
			{
				return "Notes";
			}
		}
		/// <summary>
		/// Walks the WOPlanExercises - WOplanSets relation upward, the same string
		/// WOPlanExercisesRow.GetWOplanSetsRows uses downward. It returns null when there is no
		/// parent.
		/// </summary>
		public WOPlanExercisesRow GetWOPlanExercisesRow()
		{
			C1.Data.C1DataRow row0 = this._c1DataRow.GetParentRow("WOPlanExercises - WOplanSets");
			if (row0 == null)
			{
				return null;
			}
			return new WOPlanExercisesRow(row0);
		}
		/// <summary>
		/// Wraps each WOEventSets child in order. When there are no child rows, the array length
		/// and the loop count are both 0.
		/// </summary>
		public WOEventSetsRow[] GetWOEventSetsRows()
		{
			C1.Data.C1DataRow[] rows0 = this._c1DataRow.GetChildRows("WOplanSets - WOEventSets");
			int len0 = (rows0.Length);
			WOEventSetsRow[] ret0 = new WOEventSetsRow[len0];
			for (int idx0 = 0; (idx0 < len0); idx0 = (idx0 + 1))
			{
				ret0[idx0] = new WOEventSetsRow(rows0[idx0]);
			}
			return ret0;
		}
		/// <summary>
		/// Must return the same literal that GetWOEventSetsRows passes to GetChildRows.
		/// </summary>
		public static String RelationNameWOplanSets___WOEventSets
		{
			get
			{
				return "WOplanSets - WOEventSets";
			}
		}
	}
}
