/*
 * Gives typed access to one row of the Research_data_workoutpower table in the
 * ds_research_WO_recup dataset. The thirteen columns are reached by fixed indexes 0 to 12, each
 * through a typed getter and setter, a null test and a null setter. Obj checks that a raw row
 * belongs to this dataset and table before wrapping it. The parent method follows a named relation
 * back to the Research_Ath_info row and returns null when there is no parent.
 */
using System;
using C1.Data;

//
// Class wrappers around data rows & views
//

namespace  caltero.DataObjects.ds_research_WO_recup{

	public class  Research_data_workoutpowerRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// The constructor is internal, so callers outside this assembly must obtain a wrapper
		/// through Obj.
		/// </summary>
		internal Research_data_workoutpowerRow (C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row, or for a row whose dataset and table are not
		/// ds_research_WO_recup and Research_data_workoutpower.
		/// </summary>
		public static Research_data_workoutpowerRow Obj(C1.Data.C1DataRow row)
		{
			if (row == null)
				return null;

			// The dataset name here decides which rows are accepted. The same table name from the
			// WO_bloodtype dataset is rejected.
			if (!row.CheckFullRowsetName("ds_research_WO_recup", "Research_data_workoutpower"))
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
			// All accessors address columns by index, so the getters and setters depend on the
			// schema keeping this column order, starting with AthleteKey at 0.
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
			// Sum_Power is read as a double and Factor as a float. All other numeric columns here
			// are ints.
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
			// The property name uses underscores, but the column is named "Workout Date From", as
			// its FieldName property returns. Lookups by name need the spaced form.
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
			// The relation name must match the one the parent table uses for its child rows in
			// this dataset.
			C1.Data.C1DataRow  parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_workoutpower");
			if (parentRow != null) {
				// The parent is wrapped in this namespace's Research_Ath_infoRow without an Obj
				// check. When no parent exists, the method returns null.
				return new Research_Ath_infoRow (parentRow);
			} else {
				return null;
			}
		}
	}
}
