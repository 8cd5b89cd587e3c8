/*
 * Presents one ActivPlan_Pattern row as seven typed columns: three int keys at ordinals 0 to 2,
 * then four descriptive strings at 3 to 6, each getter and setter forwarding to the wrapped
 * C1DataRow by position. Since the ordinals are fixed, the property order must track the view's
 * column order; a column inserted ahead of these would shift every later property onto the wrong
 * field or into a cast error. GetActivityPlansRow climbs to the owning ActivityPlans row.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class ActivPlan_PatternRow

	/// <summary>
	/// ActivPlan_Pattern row object
	/// </summary>
	public class ActivPlan_PatternRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal ActivPlan_PatternRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// A null row, or one that CheckFullRowsetName does not match to ds_activityplans and
		/// ActivPlan_Pattern, gives null.
		/// </summary>
		public static ActivPlan_PatternRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","ActivPlan_Pattern")) 
				? null : new ActivPlan_PatternRow( dr);
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "ActivPlan_Pattern"; }}	

		public int WeekPatternKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		public bool IsWeekPatternKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetWeekPatternKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameWeekPatternKey { get { return "WeekPatternKey"; }}

		public int ActivityPlanKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsActivityPlanKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityPlanKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameActivityPlanKey { get { return "ActivityPlanKey"; }}

		public int WeekFrequencyKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue( 2, value); }
		}
		public bool IsWeekFrequencyKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetWeekFrequencyKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; }}

		/// <summary>
		/// Strings are cast by reference, so a non-string value at ordinal 3 throws
		/// InvalidCastException here rather than being converted to text.
		/// </summary>
		public string WeekFrequencyDesc {
			get { return (string) _c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue( 3, value); }
		}
		public bool IsWeekFrequencyDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetWeekFrequencyDescNull() { _c1DataRow.SetFieldValueNull(3); }

		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; }}

		public string WeekDayDesc {
			get { return (string) _c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue( 4, value); }
		}
		public bool IsWeekDayDescNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetWeekDayDescNull() { _c1DataRow.SetFieldValueNull(4); }

		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; }}

		public string WeekDesc {
			get { return (string) _c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue( 5, value); }
		}
		public bool IsWeekDescNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetWeekDescNull() { _c1DataRow.SetFieldValueNull(5); }

		public static string FieldNameWeekDesc { get { return "WeekDesc"; }}

		public string Pattern_Desc {
			get { return (string) _c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue( 6, value); }
		}
		public bool IsPattern_DescNull() { return _c1DataRow.IsFieldValueNull(6); }
		public void SetPattern_DescNull() { _c1DataRow.SetFieldValueNull(6); }

		/// <summary>
		/// Unlike the other FieldName strings in this class, the column name uses a space, "Pattern
		/// Desc", while the property uses an underscore.
		/// </summary>
		public static string FieldNamePattern_Desc { get { return "Pattern Desc"; }}

		public ActivityPlansRow GetActivityPlansRow() {
			// Walks the ActivityPlans - ActivPlan_Pattern relation; null means no parent row, and
			// a found row is wrapped directly rather than through Obj.
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ActivityPlans - ActivPlan_Pattern");
			return r == null ? null : new ActivityPlansRow( r);
		}
	}

	#endregion class ActivPlan_PatternRow
}

#pragma warning restore 1591
