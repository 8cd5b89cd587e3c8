using System;
using C1.Data;

namespace garrelor.DataObjects
{
	/// <summary>
	/// C1DataRow over the C1DataTable 'garrelor.CondEvent_FitnessScore'.
	/// </summary>
	public class CondEvent_FitnessScoreRow
	{
		/// <summary>
		/// All access goes through this shared row; the wrapper keeps no copy of values.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		internal CondEvent_FitnessScoreRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		/// <summary>
		/// Returns a non-null CondEvent_FitnessScoreRow if 'row' refers to a 'CondEvent_FitnessScore'; otherwise null.
		/// </summary>
		public static CondEvent_FitnessScoreRow Obj( C1.Data.C1DataRow row )
		{
			// Null for a null row or a row belonging to another table.
			return (row == null || !row.CheckFullRowsetName("", "CondEvent_FitnessScore"))
			       ? null : new CondEvent_FitnessScoreRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow this CondEvent_FitnessScoreRow is based on.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		/// <summary>
		/// Kept identical to the name tested in Obj.
		/// </summary>
		public static string TableName { get { return "CondEvent_FitnessScore" ; } }
		public int AthleteKey
		{
			// Indexes 0 to 7 follow the schema's column order here; changing the column layout
			// needs matching index changes.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		/// <summary>
		/// Indicates whether AthleteKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsAthleteKeyNull() { return  _c1DataRow.IsFieldValueNull(0); }

		/// <summary>
		/// Sets AthleteKey's value to DBNull.
		/// </summary>
		public void SetAthleteKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		/// <summary>
		/// The name of the AthleteKey field.
		/// </summary>
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
		public int ConditionEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		/// <summary>
		/// Indicates whether ConditionEventKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionEventKeyNull() { return  _c1DataRow.IsFieldValueNull(1); }

		/// <summary>
		/// Sets ConditionEventKey's value to DBNull.
		/// </summary>
		public void SetConditionEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		/// <summary>
		/// The name of the ConditionEventKey field.
		/// </summary>
		public static string FieldNameConditionEventKey { get { return "ConditionEventKey"; } }
		public int ConditionPlanKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanKey's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanKeyNull() { return  _c1DataRow.IsFieldValueNull(2); }

		/// <summary>
		/// Sets ConditionPlanKey's value to DBNull.
		/// </summary>
		public void SetConditionPlanKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		/// <summary>
		/// The name of the ConditionPlanKey field.
		/// </summary>
		public static string FieldNameConditionPlanKey { get { return "ConditionPlanKey"; } }
		public string ConditionPlanName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		/// <summary>
		/// Indicates whether ConditionPlanName's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsConditionPlanNameNull() { return  _c1DataRow.IsFieldValueNull(3); }

		/// <summary>
		/// Sets ConditionPlanName's value to DBNull.
		/// </summary>
		public void SetConditionPlanNameNull() { _c1DataRow.SetFieldValueNull(3); }

		/// <summary>
		/// The name of the ConditionPlanName field.
		/// </summary>
		public static string FieldNameConditionPlanName { get { return "ConditionPlanName"; } }
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		/// <summary>
		/// Indicates whether AthleteName's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsAthleteNameNull() { return  _c1DataRow.IsFieldValueNull(4); }

		/// <summary>
		/// Sets AthleteName's value to DBNull.
		/// </summary>
		public void SetAthleteNameNull() { _c1DataRow.SetFieldValueNull(4); }

		/// <summary>
		/// The name of the AthleteName field.
		/// </summary>
		public static string FieldNameAthleteName { get { return "AthleteName"; } }
		public DateTime Date_From
		{
			// Both date columns cast straight to DateTime; test IsDate_FromNull and IsDate_ToNull
			// before reading nullable values.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		/// <summary>
		/// Indicates whether Date_From's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsDate_FromNull() { return  _c1DataRow.IsFieldValueNull(5); }

		/// <summary>
		/// Sets Date_From's value to DBNull.
		/// </summary>
		public void SetDate_FromNull() { _c1DataRow.SetFieldValueNull(5); }

		/// <summary>
		/// The name of the Date_From field.
		/// </summary>
		public static string FieldNameDate_From { get { return "Date From"; } }
		public DateTime Date_To
		{
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		/// <summary>
		/// Indicates whether Date_To's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsDate_ToNull() { return  _c1DataRow.IsFieldValueNull(6); }

		/// <summary>
		/// Sets Date_To's value to DBNull.
		/// </summary>
		public void SetDate_ToNull() { _c1DataRow.SetFieldValueNull(6); }

		/// <summary>
		/// The name of the Date_To field.
		/// </summary>
		public static string FieldNameDate_To { get { return "Date To"; } }
		/// <summary>
		/// The cast expects a Double stored value; a column of another numeric type would fail this
		/// unboxing cast.
		/// </summary>
		public Double Fitness_Score
		{
			// Use IsFitness_ScoreNull first; the getter's result for DBNull is undefined.
			get { return (Double)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

		/// <summary>
		/// Indicates whether Fitness_Score's value is DBNull.
		/// The value returned if it is DBNull is undefined.
		/// </summary>
		public bool IsFitness_ScoreNull() { return  _c1DataRow.IsFieldValueNull(7); }

		/// <summary>
		/// Sets Fitness_Score's value to DBNull.
		/// </summary>
		public void SetFitness_ScoreNull() { _c1DataRow.SetFieldValueNull(7); }

		/// <summary>
		/// The name of the Fitness_Score field.
		/// </summary>
		public static string FieldNameFitness_Score { get { return "Fitness Score"; } }
	}
}
