/*
 * Typed access to one "Ath_Sexes" row in "ds_athlete_config", reading Sexkey at ordinal 0 and
 * SexDesc at ordinal 1 from the wrapped C1DataRow.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
	public class Ath_SexesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_SexesRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static Ath_SexesRow Obj(C1.Data.C1DataRow a)
		{
			// Returns null for a null row or for one whose full rowset name is not
			// ds_athlete_config/Ath_Sexes.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "Ath_Sexes") ? null : new Ath_SexesRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "Ath_Sexes"; }
		}

		public int Sexkey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSexkeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSexkeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSexkey
		{
			// Spelled "Sexkey" with a lower-case k, unlike "SexKey" in AthletesRow, so name
			// lookups must match each table exactly.
			get { return "Sexkey"; }
		}

		public string SexDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSexDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSexDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSexDesc
		{
			get { return "SexDesc"; }
		}

	}

}
