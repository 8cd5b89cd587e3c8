/*
 * Wraps one loosely typed row of the Research_Data_FitnessScore rowset so callers read and write
 * its eight columns through typed properties instead of field ordinals. Obj is the public way in:
 * it checks the rowset before wrapping, while the internal constructor wraps whatever row it is
 * given. Each column has a group of members (value property, null test, null setter, column name)
 * that all address the same ordinal. GetResearch_Ath_infoRow follows the relation to the athlete
 * parent row.
 */
namespace caltero.DataObjects
{
	public class Research_Data_FitnessScoreRow
	{
		/// <summary>
		/// This reference is the only state, and Row hands back the same object, so changes made
		/// through the wrapper or directly on the row are seen by both.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Research_Data_FitnessScoreRow(C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		
		// returns a typed data row
		public static Research_Data_FitnessScoreRow Obj(C1.Data.C1DataRow c1DataRow) 
		{
			// A null row or a row that fails the rowset check yields null rather than an
			// exception, so callers test the result before use.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("", "Research_Data_FitnessScore"))
				return null;
				
			return new Research_Data_FitnessScoreRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableName
		{
			get { return "Research_Data_FitnessScore"; }
		}
		
		public int AthleteKey
		{
			// The cast unboxes, so the stored value must be a boxed int; an int cannot hold null,
			// so call IsAthleteKeyNull first when the column may be empty.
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
		
		public int ConditionPlanKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsConditionPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetConditionPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameConditionPlanKey
		{
			get { return "ConditionPlanKey"; }
		}
		
		public int ConditionEventKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsConditionEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetConditionEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameConditionEventKey
		{
			get { return "ConditionEventKey"; }
		}
		
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}
		
		public string ConditionPlanName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsConditionPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetConditionPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameConditionPlanName
		{
			get { return "ConditionPlanName"; }
		}
		
		public System.DateTime Date_From
		{
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsDate_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetDate_FromNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameDate_From
		{
			// The column name has a space, unlike the property Date_From, so lookups by name must
			// use this value and not the property name.
			get { return "Date From"; }
		}
		
		public System.DateTime Date_To
		{
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		
		public bool IsDate_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetDate_ToNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameDate_To
		{
			get { return "Date To"; }
		}
		
		public double Fitness_Score
		{
			// The value is unboxed as double, so a float or decimal stored in this column would
			// not unbox and the read would throw InvalidCastException; the setter boxes a double,
			// so values written through the wrapper match.
			get { return (double)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}
		
		public bool IsFitness_ScoreNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetFitness_ScoreNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameFitness_Score
		{
			get { return "Fitness Score"; }
		}
		
		public Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// The relation name must match the schema's relation exactly, including the spaces
			// around the dash; when there is no parent row the method returns null.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_FitnessScore");
			return row != null ? new Research_Ath_infoRow(row) : null;
		}
	}
}
