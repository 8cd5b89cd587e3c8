using System;
using C1.Data;

namespace garrelor.DataObjects
{
	/// <summary>
	/// C1DataRow over the C1DataTable 'garrelor.AthleteConditionPlans'.
	/// </summary>
	public class AthleteConditionPlansRow
	{
		/// <summary>
		/// The wrapper holds no data of its own; every read and write goes straight to this
		/// underlying row, so changes are visible through any other reference to it.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal so callers outside the assembly go through Obj, which checks the rowset name
		/// first.
		/// </summary>
		internal AthleteConditionPlansRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		/// <summary>
		/// Returns a non-null AthleteConditionPlansRow if 'row' refers to a 'AthleteConditionPlans'; otherwise null.
		/// </summary>
		public static AthleteConditionPlansRow Obj( C1.Data.C1DataRow row )
		{
			// A row from any other table yields null rather than a wrapper whose field indexes
			// would point at the wrong columns.
			return (row == null || !row.CheckFullRowsetName("", "AthleteConditionPlans"))
			       ? null : new AthleteConditionPlansRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow this AthleteConditionPlansRow is based on.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		/// <summary>
		/// Matches the rowset name checked in Obj; the two must change together.
		/// </summary>
		public static string TableName { get { return "AthleteConditionPlans" ; } }
		public int AthleteConditionPlanKey
		{
			// Field indexes follow column order in the table schema; reordering columns without
			// updating these indexes reads the wrong field. Check IsAthleteConditionPlanKeyNull
			// first when the column may be DBNull.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// Indicates whether AthleteConditionPlanKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsAthleteConditionPlanKeyNull() { return  _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Sets AthleteConditionPlanKey's value to DBNull.
		/// </summary>
		public void SetAthleteConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The name of the AthleteConditionPlanKey field.
		/// </summary>
		public static string FieldNameAthleteConditionPlanKey { get { return "AthleteConditionPlanKey"; } }
		public int AthleteKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		/// <summary>
		/// Indicates whether AthleteKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsAthleteKeyNull() { return  _c1DataRow.IsFieldValueNull(1); }

		/// <summary>
		/// Sets AthleteKey's value to DBNull.
		/// </summary>
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		/// The name of the AthleteKey field.
		/// </summary>
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
		public int ConditionPlanKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanKeyNull() { return  _c1DataRow.IsFieldValueNull(2); }

		/// <summary>
		/// Sets ConditionPlanKey's value to DBNull.
		/// </summary>
		public void SetConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		/// <summary>
		/// The name of the ConditionPlanKey field.
		/// </summary>
		public static string FieldNameConditionPlanKey { get { return "ConditionPlanKey"; } }
		/// <summary>
		/// Unlike the other fields, this one uses the row indexer instead of GetFieldValueNotNull,
		/// so its DBNull behaviour can differ from theirs; check IsActiveFlagNull before reading.
		/// </summary>
		public bool ActiveFlag
		{
			get { return (bool)_c1DataRow[3]; }
			set { _c1DataRow[3] =  value;  }
		}

		/// <summary>
		/// Indicates whether ActiveFlag's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsActiveFlagNull() { return  _c1DataRow.IsFieldValueNull(3); }

		/// <summary>
		/// Sets ActiveFlag's value to DBNull.
		/// </summary>
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }

		/// <summary>
		/// The name of the ActiveFlag field.
		/// </summary>
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
		/// <summary>
		/// A DBNull Notes value should be tested with IsNotesNull, since the getter casts to string
		/// and its result on DBNull is undefined.
		/// </summary>
		public string Notes
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		/// <summary>
		/// Indicates whether Notes's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsNotesNull() { return  _c1DataRow.IsFieldValueNull(4); }

		/// <summary>
		/// Sets Notes's value to DBNull.
		/// </summary>
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }

		/// <summary>
		/// The name of the Notes field.
		/// </summary>
		public static string FieldNameNotes { get { return "Notes"; } }
		/// <summary>
		/// Returns the 'ConditionPlansRow' that is the parent to this
		/// 'AthleteConditionPlansRow' through the 
		/// 'ConditionPlans - AthleteConditionPlans' relation, or null if it does not exist. 
		/// </summary>
		/// <returns>A non-null 'ConditionPlansRow' if it exists; null otherwise.</returns>
		public ConditionPlansRow GetConditionPlansRow()
		{
			// The relation name must match the schema exactly; null is returned when no parent row
			// is linked.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow("ConditionPlans - AthleteConditionPlans");
			return (c1Row == null) ? null : new ConditionPlansRow(c1Row);
		}
	}
}
