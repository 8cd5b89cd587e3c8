/*
 * Typed view of an "Athletes" row in "ds_athlete_config" and the hub of this dataset's navigation.
 * Eleven columns at ordinals 0 to 10 each get a typed property, a null test, a null setter and a
 * static field name. One parent getter reads the "Ath_UOMclasses - Athletes" relation. Six child
 * getters each fetch rows by relation name and wrap them in the child's row class, so code reaches
 * allergies, images and other detail rows from one athlete.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
	public class AthletesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal AthletesRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static AthletesRow Obj(C1.Data.C1DataRow a)
		{
			// A null row, or a row from a different table or dataset, yields null; only
			// ds_athlete_config/Athletes rows are wrapped.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "Athletes") ? null : new AthletesRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "Athletes"; }
		}

		public int AthleteKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteKey
		{
			get { return "AthleteKey"; }
		}

		public string AthleteName
		{
			// Ordinal 1 is cast to string; use IsAthleteNameNull to spot an empty name before
			// reading.
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}

		public bool AthleteActiveFlag
		{
			// Unboxing cast to bool, so column 2 must hold a boolean; test IsAthleteActiveFlagNull
			// first when the flag may be empty.
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsAthleteActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetAthleteActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameAthleteActiveFlag
		{
			get { return "AthleteActiveFlag"; }
		}

		public int SexKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsSexKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetSexKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameSexKey
		{
			// The field name is "SexKey" here, while the lookup table Ath_SexesRow names its key
			// "Sexkey"; name-based code must use each table's spelling.
			get { return "SexKey"; }
		}

		public int BodyTypeKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsBodyTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetBodyTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameBodyTypeKey
		{
			get { return "BodyTypeKey"; }
		}

		public System.DateTime DOB
		{
			// Column 5 is unboxed to DateTime; call IsDOBNull first when DOB may be empty.
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsDOBNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetDOBNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameDOB
		{
			get { return "DOB"; }
		}

		public int UOMClassKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameUOMClassKey
		{
			get { return "UOMClassKey"; }
		}

		/// <summary>
		/// BodyTypeEKey sits at ordinal 7, after UOMClassKey at 6 and apart from BodyTypeKey at 4;
		/// every accessor is tied to these positions, so column order in the rowset must not
		/// change.
		/// </summary>
		public int BodyTypeEKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

		public bool IsBodyTypeEKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetBodyTypeEKeyNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameBodyTypeEKey
		{
			get { return "BodyTypeEKey"; }
		}

		public int UserKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}

		public bool IsUserKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetUserKeyNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameUserKey
		{
			get { return "UserKey"; }
		}

		/// <summary>
		/// Ordinal 9 is cast to bool like AthleteActiveFlag; IsDefaultFlagNull tells an empty value
		/// apart.
		/// </summary>
		public bool DefaultFlag
		{
			get { return (bool)_c1DataRow.GetFieldValueNotNull(9); }
			set { _c1DataRow.SetFieldValue(9, value); }
		}

		public bool IsDefaultFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetDefaultFlagNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameDefaultFlag
		{
			get { return "DefaultFlag"; }
		}

		/// <summary>
		/// This is the last column, ordinal 10; the int cast requires a stored value, so check
		/// IsBloodTypeKeyNull when it may be missing.
		/// </summary>
		public int BloodTypeKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(10); }
			set { _c1DataRow.SetFieldValue(10, value); }
		}

		public bool IsBloodTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}

		public void SetBloodTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameBloodTypeKey
		{
			get { return "BloodTypeKey"; }
		}


		public Ath_UOMclassesRow GetAth_UOMclassesRow()
		{
			// Reverse of Ath_UOMclassesRow.GetAthletesRows over the same relation name; returns
			// null when the athlete has no parent in that relation.
			var row = _c1DataRow.GetParentRow("Ath_UOMclasses - Athletes");
			return row==null ? null : new Ath_UOMclassesRow(row);
		}

		public AthleteAllergiesRow[] GetAthleteAllergiesRows()
		{
			// Each child getter passes a relation name that must equal its RelationName property;
			// the literal is written twice, so both must change together.
			var rows = _c1DataRow.GetChildRows("Athletes - AthleteAllergies");
			var count = rows.Length;
			var result = new AthleteAllergiesRow[count];
			for (int i=0;i<count;i++)
				result[i] = new AthleteAllergiesRow(rows[i]);
			return result;
		}

		public static string RelationNameAthletes___AthleteAllergies
		{
			get	{ return "Athletes - AthleteAllergies"; }
		}

		public AthleteImagesRow[] GetAthleteImagesRows()
		{
			var rows = _c1DataRow.GetChildRows("Athletes - AthleteImages");
			var count = rows.Length;
			var result = new AthleteImagesRow[count];
			for (int i=0;i<count;i++)
				result[i] = new AthleteImagesRow(rows[i]);
			return result;
		}

		public static string RelationNameAthletes___AthleteImages
		{
			get	{ return "Athletes - AthleteImages"; }
		}

		/// <summary>
		/// Same lookup-and-wrap pattern as the allergy getter, over the "Athletes -
		/// ExerciseWorkDistance" relation.
		/// </summary>
		public ExerciseWorkDistanceRow[] GetExerciseWorkDistanceRows()
		{
			var rows = _c1DataRow.GetChildRows("Athletes - ExerciseWorkDistance");
			var count = rows.Length;
			var result = new ExerciseWorkDistanceRow[count];
			for (int i=0;i<count;i++)
				result[i] = new ExerciseWorkDistanceRow(rows[i]);
			return result;
		}

		public static string RelationNameAthletes___ExerciseWorkDistance
		{
			get	{ return "Athletes - ExerciseWorkDistance"; }
		}

		public AthleteDietStagesRow[] GetAthleteDietStagesRows()
		{
			var rows = _c1DataRow.GetChildRows("Athletes - AthleteDietStages");
			var count = rows.Length;
			var result = new AthleteDietStagesRow[count];
			for (int i=0;i<count;i++)
				result[i] = new AthleteDietStagesRow(rows[i]);
			return result;
		}

		public static string RelationNameAthletes___AthleteDietStages
		{
			get	{ return "Athletes - AthleteDietStages"; }
		}

		/// <summary>
		/// Same lookup-and-wrap pattern over "Athletes - TestGroupSubjects"; the result array
		/// length equals the number of rows GetChildRows found.
		/// </summary>
		public TestGroupSubjectsRow[] GetTestGroupSubjectsRows()
		{
			var rows = _c1DataRow.GetChildRows("Athletes - TestGroupSubjects");
			var count = rows.Length;
			var result = new TestGroupSubjectsRow[count];
			for (int i=0;i<count;i++)
				result[i] = new TestGroupSubjectsRow(rows[i]);
			return result;
		}

		public static string RelationNameAthletes___TestGroupSubjects
		{
			get	{ return "Athletes - TestGroupSubjects"; }
		}

		/// <summary>
		/// Last of the six child getters, following the same pattern over "Athletes -
		/// AthleteJournal".
		/// </summary>
		public AthleteJournalRow[] GetAthleteJournalRows()
		{
			var rows = _c1DataRow.GetChildRows("Athletes - AthleteJournal");
			var count = rows.Length;
			var result = new AthleteJournalRow[count];
			for (int i=0;i<count;i++)
				result[i] = new AthleteJournalRow(rows[i]);
			return result;
		}

		public static string RelationNameAthletes___AthleteJournal
		{
			get	{ return "Athletes - AthleteJournal"; }
		}

	}

}
