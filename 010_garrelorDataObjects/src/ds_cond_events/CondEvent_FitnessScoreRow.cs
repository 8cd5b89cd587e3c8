using System;
using System.Data;
using C1.Data;

namespace garrelor.DataObjects.ds_cond_events {

	/// <summary>
	///A strongly-typed DataRow
	///</summary>
	public class CondEvent_FitnessScoreRow {

		///<summary>Represent underlying data row</summary>
		private C1.Data.C1DataRow _c1DataRow;

		///<summary>Internal constructor</summary>
		internal CondEvent_FitnessScoreRow(C1DataRow nativeDataRow){
			_c1DataRow = nativeDataRow;
		}

		///<summary>Create object wrapper over source data row</summary>
		public static CondEvent_FitnessScoreRow Obj(C1DataRow sourceDataRow){
			// Yields null for a null row or one whose rowset name differs, so a row from another
			// table is never wrapped here.
			return (null == sourceDataRow || false == sourceDataRow.CheckFullRowsetName("ds_cond_events", "CondEvent_FitnessScore")) ? null : new CondEvent_FitnessScoreRow(sourceDataRow);
			}

		///<summary>Return underlying data row</summary>
		public C1DataRow Row{
			get{
					return _c1DataRow;
			}
		}

		///<summary>String representing view name used to access this table from stored procedures</summary>
		public static string TableViewName{
			get{
						 return "CondEvent_FitnessScore";
				}
		}


		#region AthleteKey property

		///<summary>Get or set column value</summary>
		public int AthleteKey {
			get{
				// Index 0 is AthleteKey. All accessors in this class depend on this fixed column
				// order.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
				}
				set{
					_c1DataRow.SetFieldValue(0, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsAthleteKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetAthleteKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameAthleteKey{
			get{
						 return "AthleteKey";
				}
		}

		#endregion

		#region ConditionEventKey property

		///<summary>Get or set column value</summary>
		public int ConditionEventKey {
			get{
				return (int)(_c1DataRow.GetFieldValueNotNull(1));
				}
				set{
					_c1DataRow.SetFieldValue(1, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsConditionEventKeyNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetConditionEventKeyNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameConditionEventKey{
			get{
						 return "ConditionEventKey";
				}
		}

		#endregion

		#region ConditionPlanKey property

		///<summary>Get or set column value</summary>
		public int ConditionPlanKey {
			get{
				// The int cast needs a boxed int. A key stored as another numeric type would fail
				// here.
				return (int)(_c1DataRow.GetFieldValueNotNull(2));
				}
				set{
					_c1DataRow.SetFieldValue(2, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsConditionPlanKeyNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetConditionPlanKeyNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameConditionPlanKey{
			get{
						 return "ConditionPlanKey";
				}
		}

		#endregion

		#region ConditionPlanName property

		///<summary>Get or set column value</summary>
		public string ConditionPlanName {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(3));
				}
				set{
					_c1DataRow.SetFieldValue(3, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsConditionPlanNameNull(){
			return _c1DataRow.IsFieldValueNull(3);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetConditionPlanNameNull(){
			_c1DataRow.SetFieldValueNull(3);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameConditionPlanName{
			get{
						 return "ConditionPlanName";
				}
		}

		#endregion

		#region AthleteName property

		///<summary>Get or set column value</summary>
		public string AthleteName {
			get{
				return (string)(_c1DataRow.GetFieldValueNotNull(4));
				}
				set{
					_c1DataRow.SetFieldValue(4, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsAthleteNameNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetAthleteNameNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameAthleteName{
			get{
						 return "AthleteName";
				}
		}

		#endregion

		#region Date_From property

		///<summary>Get or set column value</summary>
		public DateTime Date_From {
			get{
				// Unboxing to DateTime needs a real DateTime value. Check IsDate_FromNull before
				// reading rows with an open start.
				return (DateTime)(_c1DataRow.GetFieldValueNotNull(5));
				}
				set{
					_c1DataRow.SetFieldValue(5, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsDate_FromNull(){
			return _c1DataRow.IsFieldValueNull(5);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetDate_FromNull(){
			_c1DataRow.SetFieldValueNull(5);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameDate_From{
			get{
						 // The spaced name must be used verbatim in stored procedure text.
						 return "Date From";
				}
		}

		#endregion

		#region Date_To property

		///<summary>Get or set column value</summary>
		public DateTime Date_To {
			get{
				// Same DateTime rule as Date_From. Nothing here checks that Date_To is not earlier
				// than Date_From.
				return (DateTime)(_c1DataRow.GetFieldValueNotNull(6));
				}
				set{
					_c1DataRow.SetFieldValue(6, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsDate_ToNull(){
			return _c1DataRow.IsFieldValueNull(6);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetDate_ToNull(){
			_c1DataRow.SetFieldValueNull(6);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameDate_To{
			get{
						 // The column name has a space, unlike the property name Date_To.
						 return "Date To";
				}
		}

		#endregion

		#region Fitness_Score property

		///<summary>Get or set column value</summary>
		public double Fitness_Score {
			get{
				// The cast is exact: a value stored as float or decimal will not unbox to double.
				return (double)(_c1DataRow.GetFieldValueNotNull(7));
				}
				set{
					_c1DataRow.SetFieldValue(7, value);
				}
		}

		///<summary>Check whether column value is DBNull</summary>
		public bool IsFitness_ScoreNull(){
			return _c1DataRow.IsFieldValueNull(7);
		}

		///<summary>Set column value to DBNull</summary>
		public void SetFitness_ScoreNull(){
			_c1DataRow.SetFieldValueNull(7);
		}

		///<summary>Return column name used in sprocs</summary>
		public static string FieldNameFitness_Score{
			get{
						 // The spaced column name differs from the property name Fitness_Score.
						 return "Fitness Score";
				}
		}

		#endregion

	}
}
