/*
 * Wraps a row of the ActivPlan_Athletes view with a typed AthleteKey at ordinal 0 and an
 * AthleteName at ordinal 1, forwarding each get, set and null test to the held C1DataRow.
 */
#pragma warning disable 1591 // ignore missing XML doc warnings

namespace lanlanex.DataObjects.ds_activityplans {
	#region class ActivPlan_AthletesRow

	/// <summary>
	/// ActivPlan_Athletes row object
	/// </summary>
	public class ActivPlan_AthletesRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal ActivPlan_AthletesRow( C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Only a non-null row whose rowset CheckFullRowsetName matches to ds_activityplans and
		/// ActivPlan_Athletes is wrapped; any other input gives null.
		/// </summary>
		public static ActivPlan_AthletesRow Obj( C1.Data.C1DataRow dr) {
			return (dr == null || !dr.CheckFullRowsetName("ds_activityplans","ActivPlan_Athletes")) 
				? null : new ActivPlan_AthletesRow( dr);
		}

		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		public static string TableViewName { get { return "ActivPlan_Athletes"; }}	

		/// <summary>
		/// Because the getter unboxes to int, the column must hold a boxed int; a value of another
		/// numeric type throws InvalidCastException at the cast.
		/// </summary>
		public int AthleteKey {
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue( 0, value); }
		}
		public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameAthleteKey { get { return "AthleteKey"; }}

		public string AthleteName {
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue( 1, value); }
		}
		public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameAthleteName { get { return "AthleteName"; }}
	}

	#endregion class ActivPlan_AthletesRow
}

#pragma warning restore 1591
