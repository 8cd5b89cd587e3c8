namespace garrelor.DataObjects
{	
	// CondPlan_UOMclassRow wraps a C1DataRow and provides easy data access to its field values
	public class CondPlan_UOMclassRow
	{
		/// <summary>
		/// Must be a row of CondPlan_UOMclass; the child getters rely on this row's relations.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		
		// only enables the constructors in this assembly to call the constructor for this class
		internal CondPlan_UOMclassRow(C1.Data.C1DataRow r) { _c1DataRow = r; }

		// tries to wrap a C1DataRow in a CondPlan_UOMclassRow object, but returns null if inapropriate
		public static CondPlan_UOMclassRow Obj(C1.Data.C1DataRow r) { return r != null && r.CheckFullRowsetName("", "CondPlan_UOMclass") ? new CondPlan_UOMclassRow(r) : null; }

		// return the C1DataRow wrapped by this object
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		// the table name in C1DataSet
		public static string TableName { get { return "CondPlan_UOMclass"; } }

		// get/set value in respective C1DataField
		public int UOMClassKey { get { return (int) _c1DataRow.GetFieldValueNotNull(0); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>
		/// Test before reading UOMClassKey, since the getter casts to int.
		/// </summary>
		public bool IsUOMClassKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetUOMClassKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameUOMClassKey { get { return "UOMClassKey"; } }

		// get/set value in respective C1DataField
		public string UOMClassDesc { get { return (string) _c1DataRow.GetFieldValueNotNull(1); } set { _c1DataRow.SetFieldValue(1, value); } }
		public bool IsUOMClassDescNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetUOMClassDescNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameUOMClassDesc { get { return "UOMClassDesc"; } }

		public ConditionPlansRow[] GetConditionPlansRows()
		{
			// use proprietary methods for this, they don't rely on column name position
			C1.Data.C1DataRow[] ar = _c1DataRow.GetChildRows("CondPlan_UOMclass - ConditionPlans");
			// An empty child set gives a zero-length array, never null, so callers can loop
			// without a check.
			int nrChildren = ar.Length;
			// The result has the same length and order as the raw child rows.
			ConditionPlansRow[] typedRows = new ConditionPlansRow[(uint) nrChildren];
			for (int childI=0; childI<nrChildren; ++childI)
				typedRows[childI] = new ConditionPlansRow(ar[childI]);
			return typedRows;
		}
		public static string RelationNameCondPlan_UOMclass___ConditionPlans { get { return "CondPlan_UOMclass - ConditionPlans"; } }

		/// <summary>
		/// Same pattern as GetConditionPlansRows but over the CondPlan_Athletes relation; no
		/// children gives an empty array.
		/// </summary>
		public CondPlan_AthletesRow[] GetCondPlan_AthletesRows()
		{
			// use proprietary methods for this, they don't rely on column name position
			C1.Data.C1DataRow[] ar = _c1DataRow.GetChildRows("CondPlan_UOMclass - CondPlan_Athletes");
			int nrChildren = ar.Length;
			CondPlan_AthletesRow[] typedRows = new CondPlan_AthletesRow[(uint) nrChildren];
			for (int childI=0; childI<nrChildren; ++childI)
				typedRows[childI] = new CondPlan_AthletesRow(ar[childI]);
			return typedRows;
		}
		public static string RelationNameCondPlan_UOMclass___CondPlan_Athletes { get { return "CondPlan_UOMclass - CondPlan_Athletes"; } }
	}
}
