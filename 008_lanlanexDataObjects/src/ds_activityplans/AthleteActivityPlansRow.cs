/*
 * Wraps an AthleteActivityPlans row that holds its own key, an AthleteKey, an ActivityPlanKey and
 * an ActiveFlag, forwarding every get, set and null test by ordinal to the held C1DataRow.
 * GetActivityPlansRow leads from this row up to its ActivityPlans parent.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class AthleteActivityPlansRow

	/// <summary>
	/// AthleteActivityPlans row object
	/// </summary>
	public class AthleteActivityPlansRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal AthleteActivityPlansRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Null input, or a row whose full rowset name is not
		/// ds_activityplans/AthleteActivityPlans, yields null.
		/// </summary>
		public static AthleteActivityPlansRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","AthleteActivityPlans")) 
				? null : new AthleteActivityPlansRow( dr);
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "AthleteActivityPlans"; }}	

		public int AthleteActivityPlanKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		public bool IsAthleteActivityPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetAthleteActivityPlanKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameAthleteActivityPlanKey { get { return "AthleteActivityPlanKey"; }}

		public int AthleteKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameAthleteKey { get { return "AthleteKey"; }}

		public int ActivityPlanKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue( 2, value); }
		}
		public bool IsActivityPlanKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetActivityPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameActivityPlanKey { get { return "ActivityPlanKey"; }}

		/// <summary>
		/// The getter unboxes to bool and cannot return a missing value, so test a possibly null
		/// field with IsActiveFlagNull first.
		/// </summary>
		public bool ActiveFlag {
			get { return (bool) _c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue( 3, value); }
		}
		public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(3); }

		public static string FieldNameActiveFlag { get { return "ActiveFlag"; }}

		public ActivityPlansRow GetActivityPlansRow() {
			// Walks the ActivityPlans - AthleteActivityPlans relation; returns null when no parent
			// row is found, and otherwise a new ActivityPlansRow around it.
			C1.Data.C1DataRow r = _c1DataRow.GetParentRow("ActivityPlans - AthleteActivityPlans");
			return r == null ? null : new ActivityPlansRow( r);
		}
	}

	#endregion class AthleteActivityPlansRow
}

#pragma warning restore 1591
