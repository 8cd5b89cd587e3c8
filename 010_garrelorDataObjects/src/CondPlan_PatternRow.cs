namespace garrelor.DataObjects
{	
	// CondPlan_PatternRow wraps a C1DataRow and provides easy data access to its field values
	public class CondPlan_PatternRow
	{
		/// <summary>
		/// Must be a row of the CondPlan_Pattern rowset; the typed getters read by position, so a
		/// row from another table would cast the wrong fields.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondPlan_PatternRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondPlan_PatternRow object, but returns null if inapropriate
		public static CondPlan_PatternRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondPlan_Pattern") ? new CondPlan_PatternRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondPlan_Pattern"; } }

		// get/set value in respective C1DataField
		public int WeekPatternKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Check this before reading WeekPatternKey, since the getter goes through
		/// GetFieldValueNotNull and casts straight to int.
		/// </summary>
		public bool IsWeekPatternKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetWeekPatternKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameWeekPatternKey { get { return "WeekPatternKey"; } }

		// get/set value in respective C1DataField
		public int ConditionPlanKey { get { return (int) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>
		/// Test before reading ConditionPlanKey; a null key also means GetConditionPlansRow finds
		/// no parent.
		/// </summary>
		public bool IsConditionPlanKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameConditionPlanKey { get { return "ConditionPlanKey"; } }

		// get/set value in respective C1DataField
		public int WeekFrequencyKey { get { return (int) _c1DataRow.GetFieldValueNotNull(2); } set { _c1DataRow.SetFieldValue(2, value); } }
		public bool IsWeekFrequencyKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetWeekFrequencyKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }

		// get/set value in respective C1DataField
		public string WeekFrequencyDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(3); } set { _c1DataRow.SetFieldValue(3, value); } }
		/// <summary>
		/// Test before reading; the getter casts to string and is not written to give back null for
		/// a missing value.
		/// </summary>
		public bool IsWeekFrequencyDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetWeekFrequencyDescNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }

		// get/set value in respective C1DataField
		public string WeekDayDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(4); } set { _c1DataRow.SetFieldValue(4, value); } }
		public bool IsWeekDayDescNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetWeekDayDescNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }

		// get/set value in respective C1DataField
		public string WeekDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(5); } set { _c1DataRow.SetFieldValue(5, value); } }
		public bool IsWeekDescNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetWeekDescNull() { _c1DataRow.SetFieldValueNull(5); }
		public static string FieldNameWeekDesc { get { return "WeekDesc"; } }

		// get/set value in respective C1DataField
		public string Pattern_Desc { get { return (string) _c1DataRow.GetFieldValueNotNull(6); } set { _c1DataRow.SetFieldValue(6, value); } }
		/// <summary>
		/// The field name is "Pattern Desc" with a space, while the property uses an underscore;
		/// use FieldNamePattern_Desc, not the property name.
		/// </summary>
		public bool IsPattern_DescNull() { return _c1DataRow.IsFieldValueNull(6); }
		public void SetPattern_DescNull() { _c1DataRow.SetFieldValueNull(6); }
		public static string FieldNamePattern_Desc { get { return "Pattern Desc"; } }

		/// <summary>
		/// Follows the "ConditionPlans - CondPlan_Pattern" relation, so the result depends on that
		/// relation name, not on field order. Returns null, not a wrapper, when there is no parent,
		/// so callers must check it.
		/// </summary>
		public ConditionPlansRow GetConditionPlansRow()
		{
			// use proprietary methods for this, they don't rely on column name position
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ConditionPlans - CondPlan_Pattern");
			// when we don't have a parent, we return a null Obj, rather than an empty one
			return r == null ? (ConditionPlansRow) null : new ConditionPlansRow(r);
		}
	}
}
