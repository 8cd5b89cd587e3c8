/*
 * Wraps rows of the ds_research_fit_blood dataset in typed classes for its athlete table and two
 * child tables, fitness scores and blood-type readings. Each class holds one C1DataRow and maps
 * columns to typed properties by fixed position. Each column also has Is...Null and Set...Null
 * methods and a static string with its column name. Obj checks the dataset and table name before
 * wrapping a row. Research_Ath_infoRow walks down to its children by relation name, and each child
 * walks back up with the same name. The class names repeat those in ds_research_Sport_blood, but
 * these are separate types in this namespace, and their Obj methods check this dataset's name.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_fit_blood
{
	/// <summary>
	/// Typed view over one Research_Data_FitnessScore row, with eight columns at positions 0 to 7.
	/// It keeps no copy of the data, so writes go straight to the wrapped C1DataRow.
	/// </summary>
	public class Research_Data_FitnessScoreRow
	{
		/// <summary>
		/// Set once by the constructor; Row returns this same reference.
		/// </summary>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// No null or rowset check here. In this file it is called by Obj and by
		/// Research_Ath_infoRow.GetResearch_Data_FitnessScoreRows, which passes rows from
		/// GetChildRows.
		/// </summary>
		internal Research_Data_FitnessScoreRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		// Casting method
		#region public static Research_Data_FitnessScoreRow Obj(C1.Data.C1DataRow c1DataRow)
		public static Research_Data_FitnessScoreRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null for a null row, or for one that CheckFullRowsetName does not accept as
			// ds_research_fit_blood / Research_Data_FitnessScore. Callers must handle the null.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_fit_blood", "Research_Data_FitnessScore")) return null;
			return new Research_Data_FitnessScoreRow(c1DataRow);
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
				return "Research_Data_FitnessScore";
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
				// Reads column 0 by position, so the index must follow the rowset's column order.
				// The value is unboxed straight to int with no null branch, so test
				// IsAthleteKeyNull first when the key may be empty.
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

		#region ConditionPlanKey

		#region FieldNameConditionPlanKey
		public static string FieldNameConditionPlanKey
		{
			get
			{
				return "ConditionPlanKey";
			}
		}
		#endregion

		#region ConditionPlanKey
		public int ConditionPlanKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsConditionPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetConditionPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		#endregion

		#endregion

		#region ConditionEventKey

		#region FieldNameConditionEventKey
		public static string FieldNameConditionEventKey
		{
			get
			{
				return "ConditionEventKey";
			}
		}
		#endregion

		#region ConditionEventKey
		public int ConditionEventKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsConditionEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetConditionEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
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
				// AthleteName sits at column 3 here but at column 1 in Research_Ath_infoRow,
				// because the indexes belong to each table.
				return (string)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		#endregion

		#endregion

		#region ConditionPlanName

		#region FieldNameConditionPlanName
		public static string FieldNameConditionPlanName
		{
			get
			{
				return "ConditionPlanName";
			}
		}
		#endregion

		#region ConditionPlanName
		public string ConditionPlanName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsConditionPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetConditionPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		#endregion

		#endregion

		#region Date_From

		#region FieldNameDate_From
		public static string FieldNameDate_From
		{
			get
			{
				// The real column name includes a space, so lookups by name must use this string
				// rather than the property name.
				return "Date From";
			}
		}
		#endregion

		#region Date_From
		public DateTime Date_From
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsDate_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetDate_FromNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		#endregion

		#endregion

		#region Date_To

		#region FieldNameDate_To
		public static string FieldNameDate_To
		{
			get
			{
				return "Date To";
			}
		}
		#endregion

		#region Date_To
		public DateTime Date_To
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsDate_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetDate_ToNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		#endregion

		#endregion

		#region Fitness_Score

		#region FieldNameFitness_Score
		public static string FieldNameFitness_Score
		{
			get
			{
				return "Fitness Score";
			}
		}
		#endregion

		#region Fitness_Score
		public double Fitness_Score
		{
			get
			{
				// Unboxing to double demands a boxed double in the column; a value stored as float
				// or int throws InvalidCastException. Check IsFitness_ScoreNull before reading a
				// score that may be missing.
				return (double)_c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				// Stores the double boxed. To empty the column, call SetFitness_ScoreNull, since a
				// double can't be null.
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsFitness_ScoreNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetFitness_ScoreNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		#endregion

		#endregion

		// Parent relation methods and property
		#region public caltero.DataObjects.ds_research_fit_blood.Research_Ath_infoRow GetResearch_Ath_infoRow()
		public caltero.DataObjects.ds_research_fit_blood.Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// Walks up the fitness-score relation using the literal that
			// RelationNameResearch_Ath_info___Research_Data_FitnessScore also returns. Null comes
			// back when GetParentRow finds no parent.
			C1DataRow parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_FitnessScore");
			return (parentRow == null ? null : new caltero.DataObjects.ds_research_fit_blood.Research_Ath_infoRow(parentRow));
		}
		#endregion

	}

	/// <summary>
	/// Athlete row wrapper for this dataset, with two columns: AthleteKey at 0 and AthleteName at
	/// 1. It also provides downward lookups to fitness-score and blood-type children.
	/// </summary>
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
			// The dataset name passed here is ds_research_fit_blood. This Obj and the one in
			// ds_research_Sport_blood therefore test the same table name against different
			// datasets.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_fit_blood", "Research_Ath_info")) return null;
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
		#region public caltero.DataObjects.ds_research_fit_blood.Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows()
		public caltero.DataObjects.ds_research_fit_blood.Research_Data_FitnessScoreRow[] GetResearch_Data_FitnessScoreRows()
		{
			// Looks up the relation by its exact name. The child's GetResearch_Ath_infoRow and the
			// RelationName property use the same literal, so all three must be renamed together.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_FitnessScore");
			int length = childRows.Length;
			// Sizes the array to the child count, so no children gives an empty array, never null.
			// For two child rows, the wrappers land at indexes 0 and 1 in GetChildRows order.
			caltero.DataObjects.ds_research_fit_blood.Research_Data_FitnessScoreRow[] rows = new caltero.DataObjects.ds_research_fit_blood.Research_Data_FitnessScoreRow[(uint)length];
			for (int i = 0; i < length; i++)
			{
				rows[i] = new caltero.DataObjects.ds_research_fit_blood.Research_Data_FitnessScoreRow(childRows[i]);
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

		#region public caltero.DataObjects.ds_research_fit_blood.Research_Data_BloodTypeRow[] GetResearch_Data_BloodTypeRows()
		public caltero.DataObjects.ds_research_fit_blood.Research_Data_BloodTypeRow[] GetResearch_Data_BloodTypeRows()
		{
			// Same shape as the fitness-score lookup, over the blood-type relation. Its literal is
			// shared with Research_Data_BloodTypeRow.GetResearch_Ath_infoRow.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_BloodType");
			int length = childRows.Length;
			caltero.DataObjects.ds_research_fit_blood.Research_Data_BloodTypeRow[] rows = new caltero.DataObjects.ds_research_fit_blood.Research_Data_BloodTypeRow[(uint)length];
			for (int i = 0; i < length; i++)
			{
				rows[i] = new caltero.DataObjects.ds_research_fit_blood.Research_Data_BloodTypeRow(childRows[i]);
			}
			return rows;
		}
		#endregion

		#region public static string RelationNameResearch_Ath_info___Research_Data_BloodType
		public static string RelationNameResearch_Ath_info___Research_Data_BloodType
		{
			get
			{
				return "Research_Ath_info - Research_Data_BloodType";
			}
		}
		#endregion

	}

	/// <summary>
	/// Has the same eight columns and positions as the blood-type class in ds_research_Sport_blood,
	/// but is a distinct type bound to ds_research_fit_blood.
	/// </summary>
	public class Research_Data_BloodTypeRow
	{
		private C1DataRow _c1DataRow;

		internal Research_Data_BloodTypeRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		// Casting method
		#region public static Research_Data_BloodTypeRow Obj(C1.Data.C1DataRow c1DataRow)
		public static Research_Data_BloodTypeRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null for a null row, or for one that CheckFullRowsetName rejects for
			// ds_research_fit_blood / Research_Data_BloodType.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_fit_blood", "Research_Data_BloodType")) return null;
			return new Research_Data_BloodTypeRow(c1DataRow);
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
				return "Research_Data_BloodType";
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

		#region MealEventKey

		#region FieldNameMealEventKey
		public static string FieldNameMealEventKey
		{
			get
			{
				return "MealEventKey";
			}
		}
		#endregion

		#region MealEventKey
		public int MealEventKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsMealEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetMealEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		#endregion

		#endregion

		#region BloodTypeKey

		#region FieldNameBloodTypeKey
		public static string FieldNameBloodTypeKey
		{
			get
			{
				return "BloodTypeKey";
			}
		}
		#endregion

		#region BloodTypeKey
		public int BloodTypeKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsBloodTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetBloodTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		#endregion

		#endregion

		#region BloodTypeDesc

		#region FieldNameBloodTypeDesc
		public static string FieldNameBloodTypeDesc
		{
			get
			{
				return "BloodTypeDesc";
			}
		}
		#endregion

		#region BloodTypeDesc
		public string BloodTypeDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsBloodTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetBloodTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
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
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		#endregion

		#endregion

		#region Date_From

		#region FieldNameDate_From
		public static string FieldNameDate_From
		{
			get
			{
				return "Date From";
			}
		}
		#endregion

		#region Date_From
		public DateTime Date_From
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsDate_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetDate_FromNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		#endregion

		#endregion

		#region Date_To

		#region FieldNameDate_To
		public static string FieldNameDate_To
		{
			get
			{
				return "Date To";
			}
		}
		#endregion

		#region Date_To
		public DateTime Date_To
		{
			get
			{
				return (DateTime)_c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsDate_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetDate_ToNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		#endregion

		#endregion

		#region Comply_Level_Reading

		#region FieldNameComply_Level_Reading
		public static string FieldNameComply_Level_Reading
		{
			get
			{
				return "Comply_Level_Reading";
			}
		}
		#endregion

		#region Comply_Level_Reading
		public double Comply_Level_Reading
		{
			get
			{
				// Unboxes to double, so the stored value must be a boxed double. Test
				// IsComply_Level_ReadingNull first for a missing reading.
				return (double)_c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsComply_Level_ReadingNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetComply_Level_ReadingNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		#endregion

		#endregion

		// Parent relation methods and property
		#region public caltero.DataObjects.ds_research_fit_blood.Research_Ath_infoRow GetResearch_Ath_infoRow()
		public caltero.DataObjects.ds_research_fit_blood.Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// Climbs the blood-type relation back to this dataset's athlete wrapper, and returns
			// null when no parent row is found.
			C1DataRow parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_BloodType");
			return (parentRow == null ? null : new caltero.DataObjects.ds_research_fit_blood.Research_Ath_infoRow(parentRow));
		}
		#endregion

	}
}
