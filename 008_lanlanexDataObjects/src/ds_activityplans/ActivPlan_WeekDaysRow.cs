/*
 * Wraps an ActivPlan_WeekDays row as a WeekDayKey int at ordinal 0 and a WeekDayDesc string at
 * ordinal 1, reading and writing both through the held C1DataRow; it has no parent-row accessor.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class ActivPlan_WeekDaysRow

	/// <summary>
	/// ActivPlan_WeekDays row object
	/// </summary>
	public class ActivPlan_WeekDaysRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal ActivPlan_WeekDaysRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Validates the rowset name before wrapping, and returns null on a failed check or on null
		/// input.
		/// </summary>
		public static ActivPlan_WeekDaysRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","ActivPlan_WeekDays")) 
				? null : new ActivPlan_WeekDaysRow( dr);
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "ActivPlan_WeekDays"; }}	

		public int WeekDayKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		/// <summary>
		/// Call this before reading WeekDayKey when the column may be null, since the getter
		/// returns a plain int with no null state.
		/// </summary>
		public bool IsWeekDayKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetWeekDayKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameWeekDayKey { get { return "WeekDayKey"; }}

		public string WeekDayDesc {
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsWeekDayDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetWeekDayDescNull() { _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; }}
	}

	#endregion class ActivPlan_WeekDaysRow
}

#pragma warning restore 1591
