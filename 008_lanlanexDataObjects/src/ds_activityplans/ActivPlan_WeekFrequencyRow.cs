/*
 * Wraps an ActivPlan_WeekFrequency row as WeekFrequencyKey at ordinal 0 and WeekFrequencyDesc at
 * ordinal 1, forwarding every read, write and null test to the held C1DataRow.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class ActivPlan_WeekFrequencyRow

	/// <summary>
	/// ActivPlan_WeekFrequency row object
	/// </summary>
	public class ActivPlan_WeekFrequencyRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal ActivPlan_WeekFrequencyRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Any row not from ds_activityplans/ActivPlan_WeekFrequency is refused with null, as is a
		/// null row.
		/// </summary>
		public static ActivPlan_WeekFrequencyRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","ActivPlan_WeekFrequency")) 
				? null : new ActivPlan_WeekFrequencyRow( dr);
		}

		/// <summary>
		/// Exposes the wrapped row so callers can reach C1DataRow members the wrapper lacks;
		/// changes made through it are seen by these properties too, as nothing is cached here.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "ActivPlan_WeekFrequency"; }}	

		public int WeekFrequencyKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		public bool IsWeekFrequencyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetWeekFrequencyKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; }}

		public string WeekFrequencyDesc {
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsWeekFrequencyDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetWeekFrequencyDescNull() { _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; }}
	}

	#endregion class ActivPlan_WeekFrequencyRow
}

#pragma warning restore 1591
