/*
 * Typed wrapper over a C1DataRow from the WOplan_rpt_woplan_Athlete_Fltr view of ds_WOplanReport,
 * built like the other row wrappers. Obj returns null unless the row is non-null and passes the
 * dataset and view check. AthleteKey and AthleteName read and write ordinals 0 and 1, and the
 * IsXNull and SetXNull pairs handle the null state that the typed properties cannot express.
 */
namespace lanlalin.DataObjects.ds_WOplanReport
{
public class WOplan_rpt_woplan_Athlete_FltrRow	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOplan_rpt_woplan_Athlete_FltrRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		public static WOplan_rpt_woplan_Athlete_FltrRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_WOplanReport", "WOplan_rpt_woplan_Athlete_Fltr"))) ? null : new WOplan_rpt_woplan_Athlete_FltrRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		public static string TableViewName {
			get {
				return("WOplan_rpt_woplan_Athlete_Fltr");
			}
		}

		/// <summary>
		/// Unboxed as int, so a stored object of any other runtime type throws
		/// InvalidCastException.
		/// </summary>
		public int AthleteKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsAthleteKeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetAthleteKeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameAthleteKey {
			get {
				return("AthleteKey");
			}
		}

		public string AthleteName {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsAthleteNameNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetAthleteNameNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameAthleteName {
			get {
				return("AthleteName");
			}
		}

	}
}
