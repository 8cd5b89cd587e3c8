/*
 * Gives typed access to the three tables of the ds_research_WO_bloodtype dataset:
 * Research_Ath_info and its two child tables, Research_data_workoutpower and
 * Research_Data_BloodType. Each class holds one C1DataRow, and every column accessor reads or
 * writes that row by a fixed column index. Navigation works both ways through two named relations.
 * The parent class returns wrapped child arrays, and each child class returns its wrapped parent
 * or null. Each relation name appears as a literal in both directions, so a renamed relation must
 * be changed in every place where the string occurs.
 */
using System;
using C1.Data;

//
// Class wrappers around data rows & views
//

namespace  caltero.DataObjects.ds_research_WO_bloodtype{

	/// <summary>
	/// This Research_Ath_infoRow belongs to this namespace and is separate from any class of the
	/// same name in other dataset namespaces. Its Obj checks the ds_research_WO_bloodtype dataset
	/// name.
	/// </summary>
	public class  Research_Ath_infoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// The constructor is internal, so code outside this assembly must go through Obj, which
		/// checks the row before wrapping it.
		/// </summary>
		internal Research_Ath_infoRow (C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Returns null in two cases: the row is null, or CheckFullRowsetName says the row is not
		/// in the Research_Ath_info table of this dataset. Only then does it wrap the row.
		/// </summary>
		public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row)
		{
			if (row == null)
				return null;

			if (!row.CheckFullRowsetName("ds_research_WO_bloodtype", "Research_Ath_info"))
				return null;

			return new Research_Ath_infoRow(row);
		}

		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
		 get {return "Research_Ath_info";}
		}

// AthleteKey property
		public  int AthleteKey
		{
			// Column 0 holds AthleteKey. The getter and setter address the column by index, not by
			// name, so they depend on the schema's column order.
			get { return (int )_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}


		/// <summary>
		/// Lets a caller test for a stored null before reading AthleteKey through the non-null
		/// getter.
		/// </summary>
		public bool IsAthleteKeyNull () 
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull ()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteKey 
		{ 
			get { return "AthleteKey";} 
		}


// AthleteName property
		public  string AthleteName
		{
			get { return (string )_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}


		public bool IsAthleteNameNull () 
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteNameNull ()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameAthleteName 
		{ 
			get { return "AthleteName";} 
		}



		// Relationships

		public Research_data_workoutpowerRow[] GetResearch_data_workoutpowerRows () 
		{
			// The string must match RelationNameResearch_Ath_info___Research_data_workoutpower and
			// the relation name used by the child's GetResearch_Ath_infoRow.
			C1.Data.C1DataRow[]  childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_workoutpower");
			int n = childRows.Length;
			Research_data_workoutpowerRow[] retRows = new Research_data_workoutpowerRow[n];
			// Children are wrapped with the internal constructor and skip the Obj check, because
			// GetChildRows along this relation supplies the rows. If there are no children, the
			// array has length zero.
			for (int i = 0; i < n; ++i) {
				retRows[i] = new Research_data_workoutpowerRow (childRows[i]);
			}
			return retRows;
		}

		public static string RelationNameResearch_Ath_info___Research_data_workoutpower
		{
		 get {return "Research_Ath_info - Research_data_workoutpower";}
		}

		public Research_Data_BloodTypeRow[] GetResearch_Data_BloodTypeRows () 
		{
			// This literal is shared with RelationNameResearch_Ath_info___Research_Data_BloodType
			// and with Research_Data_BloodTypeRow.GetResearch_Ath_infoRow. All three must stay
			// identical.
			C1.Data.C1DataRow[]  childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_BloodType");
			int n = childRows.Length;
			Research_Data_BloodTypeRow[] retRows = new Research_Data_BloodTypeRow[n];
			for (int i = 0; i < n; ++i) {
				retRows[i] = new Research_Data_BloodTypeRow (childRows[i]);
			}
			return retRows;
		}

		public static string RelationNameResearch_Ath_info___Research_Data_BloodType
		{
		 get {return "Research_Ath_info - Research_Data_BloodType";}
		}
	}//Research_Ath_infoRow

	/// <summary>
	/// Wraps one row of Research_data_workoutpower. Its thirteen columns run from index 0
	/// (AthleteKey) to index 12 (Workout_Date_To), and each accessor is tied to its index.
	/// </summary>
	public class  Research_data_workoutpowerRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Research_data_workoutpowerRow (C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		public static Research_data_workoutpowerRow Obj(C1.Data.C1DataRow row)
		{
			if (row == null)
				return null;

			// The table name checked here matches TableViewName. A row from the same-named table
			// in another dataset fails this check, and Obj returns null.
			if (!row.CheckFullRowsetName("ds_research_WO_bloodtype", "Research_data_workoutpower"))
				return null;

			return new Research_data_workoutpowerRow(row);
		}

		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
		 get {return "Research_data_workoutpower";}
		}

// AthleteKey property
		public  int AthleteKey
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}


		public bool IsAthleteKeyNull () 
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull ()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteKey 
		{ 
			get { return "AthleteKey";} 
		}


// WOEventKey property
		public  int WOEventKey
		{
			// WOEventKey sits at index 1 and AthleteName at index 2. In Research_Ath_info,
			// AthleteName is at index 1, so the same field name has a different position in each
			// table.
			get { return (int )_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}


		public bool IsWOEventKeyNull () 
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetWOEventKeyNull ()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameWOEventKey 
		{ 
			get { return "WOEventKey";} 
		}


// AthleteName property
		public  string AthleteName
		{
			get { return (string )_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}


		public bool IsAthleteNameNull () 
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetAthleteNameNull ()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameAthleteName 
		{ 
			get { return "AthleteName";} 
		}


// Sum_Load property
		public  int Sum_Load
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}


		public bool IsSum_LoadNull () 
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetSum_LoadNull ()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameSum_Load 
		{ 
			get { return "Sum_Load";} 
		}


// Sum_Reps property
		public  int Sum_Reps
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}


		public bool IsSum_RepsNull () 
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetSum_RepsNull ()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameSum_Reps 
		{ 
			get { return "Sum_Reps";} 
		}


// Sum_WorkVolume property
		public  int Sum_WorkVolume
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}


		public bool IsSum_WorkVolumeNull () 
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetSum_WorkVolumeNull ()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameSum_WorkVolume 
		{ 
			get { return "Sum_WorkVolume";} 
		}


// Avg_Rest property
		public  int Avg_Rest
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}


		public bool IsAvg_RestNull () 
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetAvg_RestNull ()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameAvg_Rest 
		{ 
			get { return "Avg_Rest";} 
		}


// Avg_BPMdif property
		public  int Avg_BPMdif
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}


		public bool IsAvg_BPMdifNull () 
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetAvg_BPMdifNull ()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameAvg_BPMdif 
		{ 
			get { return "Avg_BPMdif";} 
		}


// Sum_Power property
		public  double Sum_Power
		{
			// Unlike the int columns above, Sum_Power is read as a double. The cast expects the
			// row to hold a value of that type.
			get { return (double )_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}


		public bool IsSum_PowerNull () 
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetSum_PowerNull ()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameSum_Power 
		{ 
			get { return "Sum_Power";} 
		}


// Factor property
		public  float Factor
		{
			// Factor is read and written as float, so a value assigned here is a single-precision
			// number.
			get { return (float )_c1DataRow.GetFieldValueNotNull(9); }
			set { _c1DataRow.SetFieldValue(9, value); }
		}


		public bool IsFactorNull () 
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetFactorNull ()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameFactor 
		{ 
			get { return "Factor";} 
		}


// WOPlanTitle property
		public  string WOPlanTitle
		{
			get { return (string )_c1DataRow.GetFieldValueNotNull(10); }
			set { _c1DataRow.SetFieldValue(10, value); }
		}


		public bool IsWOPlanTitleNull () 
		{
			return _c1DataRow.IsFieldValueNull(10);
		}

		public void SetWOPlanTitleNull ()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameWOPlanTitle 
		{ 
			get { return "WOPlanTitle";} 
		}


// Workout Date From property
		public  DateTime Workout_Date_From
		{
			// The property is named with underscores, but the column it reads is named "Workout
			// Date From" with spaces, as FieldNameWorkout_Date_From returns. Use the FieldName
			// property, not the property name, when looking the column up by name.
			get { return (DateTime )_c1DataRow.GetFieldValueNotNull(11); }
			set { _c1DataRow.SetFieldValue(11, value); }
		}


		public bool IsWorkout_Date_FromNull () 
		{
			return _c1DataRow.IsFieldValueNull(11);
		}

		public void SetWorkout_Date_FromNull ()
		{
			_c1DataRow.SetFieldValueNull(11);
		}

		public static string FieldNameWorkout_Date_From 
		{ 
			get { return "Workout Date From";} 
		}


// Workout Date To property
		public  DateTime Workout_Date_To
		{
			get { return (DateTime )_c1DataRow.GetFieldValueNotNull(12); }
			set { _c1DataRow.SetFieldValue(12, value); }
		}


		public bool IsWorkout_Date_ToNull () 
		{
			return _c1DataRow.IsFieldValueNull(12);
		}

		public void SetWorkout_Date_ToNull ()
		{
			_c1DataRow.SetFieldValueNull(12);
		}

		public static string FieldNameWorkout_Date_To 
		{ 
			get { return "Workout Date To";} 
		}


		// Parent
		public Research_Ath_infoRow GetResearch_Ath_infoRow () 
		{
			// The relation is followed from child to parent with the same name the parent uses for
			// GetResearch_data_workoutpowerRows. If this row has no parent, the method returns
			// null.
			C1.Data.C1DataRow  parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_workoutpower");
			if (parentRow != null) {
				return new Research_Ath_infoRow (parentRow);
			} else {
				return null;
			}
		}
	}//Research_data_workoutpowerRow

	/// <summary>
	/// Wraps one row of Research_Data_BloodType. The row holds eight columns, indexes 0 to 7, with
	/// AthleteName at index 4.
	/// </summary>
	public class  Research_Data_BloodTypeRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Research_Data_BloodTypeRow (C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		public static Research_Data_BloodTypeRow Obj(C1.Data.C1DataRow row)
		{
			if (row == null)
				return null;

			// Obj returns null unless the row comes from the Research_Data_BloodType table of the
			// ds_research_WO_bloodtype dataset.
			if (!row.CheckFullRowsetName("ds_research_WO_bloodtype", "Research_Data_BloodType"))
				return null;

			return new Research_Data_BloodTypeRow(row);
		}

		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
		 get {return "Research_Data_BloodType";}
		}

// AthleteKey property
		public  int AthleteKey
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}


		public bool IsAthleteKeyNull () 
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteKeyNull ()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteKey 
		{ 
			get { return "AthleteKey";} 
		}


// MealEventKey property
		public  int MealEventKey
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}


		public bool IsMealEventKeyNull () 
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetMealEventKeyNull ()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameMealEventKey 
		{ 
			get { return "MealEventKey";} 
		}


// BloodTypeKey property
		public  int BloodTypeKey
		{
			get { return (int )_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}


		public bool IsBloodTypeKeyNull () 
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetBloodTypeKeyNull ()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameBloodTypeKey 
		{ 
			get { return "BloodTypeKey";} 
		}


// BloodTypeDesc property
		public  string BloodTypeDesc
		{
			get { return (string )_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}


		public bool IsBloodTypeDescNull () 
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetBloodTypeDescNull ()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameBloodTypeDesc 
		{ 
			get { return "BloodTypeDesc";} 
		}


// AthleteName property
		public  string AthleteName
		{
			get { return (string )_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}


		public bool IsAthleteNameNull () 
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetAthleteNameNull ()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameAthleteName 
		{ 
			get { return "AthleteName";} 
		}


// Date From property
		public  DateTime Date_From
		{
			// As with the workout dates, the C# name Date_From maps to the column named "Date
			// From" with a space.
			get { return (DateTime )_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}


		public bool IsDate_FromNull () 
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetDate_FromNull ()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameDate_From 
		{ 
			get { return "Date From";} 
		}


// Date To property
		public  DateTime Date_To
		{
			get { return (DateTime )_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}


		public bool IsDate_ToNull () 
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetDate_ToNull ()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameDate_To 
		{ 
			get { return "Date To";} 
		}


// Comply_Level_Reading property
		public  double Comply_Level_Reading
		{
			// Comply_Level_Reading is the last column, at index 7, and is read as a double.
			get { return (double )_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}


		public bool IsComply_Level_ReadingNull () 
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetComply_Level_ReadingNull ()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameComply_Level_Reading 
		{ 
			get { return "Comply_Level_Reading";} 
		}


		// Parent
		public Research_Ath_infoRow GetResearch_Ath_infoRow () 
		{
			// If no parent row is found through this relation, the method returns null instead of
			// a wrapper around a null row.
			C1.Data.C1DataRow  parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_BloodType");
			if (parentRow != null) {
				return new Research_Ath_infoRow (parentRow);
			} else {
				return null;
			}
		}
	}//Research_Data_BloodTypeRow
}
