/*
 * Typed view of an "AthleteAllergies" row in "ds_athlete_config" with five columns at ordinals 0
 * to 4: its own key, an athlete key, an element key, a severity key and free-text notes. Each
 * column has a typed property, a null test and a null setter. GetAthletesRow climbs the "Athletes
 * - AthleteAllergies" relation to the owning athlete, the reverse of
 * AthletesRow.GetAthleteAllergiesRows.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
	public class AthleteAllergiesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal AthleteAllergiesRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static AthleteAllergiesRow Obj(C1.Data.C1DataRow a)
		{
			// Returns null for a null row or for a row from another table.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "AthleteAllergies") ? null : new AthleteAllergiesRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "AthleteAllergies"; }
		}

		public int AthleteAllergyKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsAthleteAllergyKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteAllergyKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteAllergyKey
		{
			get { return "AthleteAllergyKey"; }
		}

		public int AthleteKey
		{
			// Reads column 1 with an unboxing int cast, so test an empty value with
			// IsAthleteKeyNull first.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameAthleteKey
		{
			get { return "AthleteKey"; }
		}

		public int ElementKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsElementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetElementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameElementKey
		{
			get { return "ElementKey"; }
		}

		public int SeverityKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsSeverityKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetSeverityKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameSeverityKey
		{
			get { return "SeverityKey"; }
		}

		public string Notes
		{
			// Notes at ordinal 4 is cast to string; IsNotesNull tells an empty column apart from
			// text.
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}


		public AthletesRow GetAthletesRow()
		{
			// Parent lookup by relation name; a child with no matching athlete yields null instead
			// of a wrapper.
			var row = _c1DataRow.GetParentRow("Athletes - AthleteAllergies");
			return row==null ? null : new AthletesRow(row);
		}

	}

}
