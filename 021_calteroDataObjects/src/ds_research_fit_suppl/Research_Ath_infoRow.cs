/*
 * Wraps a Research_Ath_info row of the ds_research_fit_suppl dataset, reading AthleteKey and
 * AthleteName at column positions 0 and 1, with Is...Null and Set...Null helpers and static name
 * strings. Obj checks the dataset and table before wrapping. Two lookups walk named relations down
 * to supplement and fitness-score child rows and wrap each one in order.
 */
using C1.Data;

namespace caltero.DataObjects.ds_research_fit_suppl
{
	public class Research_Ath_infoRow
	{
		private C1DataRow _c1DataRow;

		internal Research_Ath_infoRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		// Casting method
		#region public static Research_Ath_infoRow Obj(C1.Data.C1DataRow c1DataRow)
		public static Research_Ath_infoRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null for a null row, or for one that CheckFullRowsetName rejects for
			// ds_research_fit_suppl / Research_Ath_info.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_fit_suppl", "Research_Ath_info")) return null;
			return new Research_Ath_infoRow(c1DataRow);
		}
		#endregion

		// Row property
		#region public C1.Data.C1DataRow Row
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		#endregion

		// Table and field property
		#region AthleteKey

		#region FieldNameAthleteKey
		public static string TableViewName
		{
			get
			{
				return "Research_Ath_info";
			}
		}

		public static string FieldNameAthleteKey
		{
			get
			{
				return "AthleteKey";
			}
		}
		#endregion

		#region AthleteKey
		public int AthleteKey
		{
			get
			{
				// Unboxes column 0 straight to int with no null branch, so call IsAthleteKeyNull
				// first when the key may be empty.
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		#endregion

		#endregion

		#region AthleteName

		#region FieldNameAthleteName
		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		#endregion

		#region AthleteName
		public string AthleteName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		#endregion

		#endregion

		// Child relation method and property
		#region public caltero.DataObjects.ds_research_fit_suppl.Research_data_supplementRow[] GetResearch_data_supplementRows()
		public caltero.DataObjects.ds_research_fit_suppl.Research_data_supplementRow[] GetResearch_data_supplementRows()
		{
			// Looks up the relation by its exact name, which
			// RelationNameResearch_Ath_info___Research_data_supplement also returns, so both must
			// change together.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_supplement");
			int length = childRows.Length;
			// Creates one wrapper per child in GetChildRows order; no children gives an empty
			// array rather than null.
			caltero.DataObjects.ds_research_fit_suppl.Research_data_supplementRow[] rows = new caltero.DataObjects.ds_research_fit_suppl.Research_data_supplementRow[(uint)length];
			for (int i = 0; i < length; i++)
			{
				rows[i] = new caltero.DataObjects.ds_research_fit_suppl.Research_data_supplementRow(childRows[i]);
			}
			return rows;
		}
		#endregion

		#region public static string RelationNameResearch_Ath_info___Research_data_supplement
		public static string RelationNameResearch_Ath_info___Research_data_supplement
		{
			get
			{
				return "Research_Ath_info - Research_data_supplement";
			}
		}
		#endregion

		#region public caltero.DataObjects.ds_research_fit_suppl.Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows()
		public caltero.DataObjects.ds_research_fit_suppl.Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows()
		{
			// Same pattern over the fitness-score relation, whose literal matches
			// RelationNameResearch_Ath_info___Research_Data_FitnessScore.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_FitnessScore");
			int length = childRows.Length;
			caltero.DataObjects.ds_research_fit_suppl.Research_Data_FitnessScoreRow[] rows = new caltero.DataObjects.ds_research_fit_suppl.Research_Data_FitnessScoreRow[(uint)length];
			for (int i = 0; i < length; i++)
			{
				rows[i] = new caltero.DataObjects.ds_research_fit_suppl.Research_Data_FitnessScoreRow(childRows[i]);
			}
			return rows;
		}
		#endregion

		#region public static string RelationNameResearch_Ath_info___Research_Data_FitnessScore
		public static string RelationNameResearch_Ath_info___Research_Data_FitnessScore
		{
			get
			{
				return "Research_Ath_info - Research_Data_FitnessScore";
			}
		}
		#endregion

	}
}
