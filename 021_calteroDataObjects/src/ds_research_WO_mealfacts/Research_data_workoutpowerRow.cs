/*
 * Maps one row of the Research_data_workoutpower rowset in the ds_research_WO_mealfacts set onto
 * thirteen typed columns, at ordinals 0 (AthleteKey) through 12 (Workout_Date_To). The columns mix
 * int, double, float, string and DateTime. Each getter unboxes to exactly the declared type, so
 * the rowset's stored types have to line up with these casts column by column. Obj guards against
 * rows from another set or table. GetResearch_Ath_infoRow follows the relation that
 * Research_Ath_infoRow.GetResearch_data_workoutpowerRows uses from the parent side.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_WO_mealfacts {
	
	/// <summary>
	///Represents a strongly typed Row in the Research_data_workoutpower DataTable.
	///</summary>
	public class Research_data_workoutpowerRow {
		
		internal Research_data_workoutpowerRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Answers null unless the row's full rowset name is "ds_research_WO_mealfacts" with
		/// "Research_data_workoutpower". A same-named table in another set fails the check.
		/// </summary>
		public static Research_data_workoutpowerRow Obj(C1DataRow c1DataRow) {
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(
				"ds_research_WO_mealfacts" ,
				Research_data_workoutpowerRow.TableViewName
			)) return null;
			
			return new Research_data_workoutpowerRow(c1DataRow);
		}
		
		/// <summary>
		/// The row is the only state this class holds. Setters write into it immediately, so
		/// changes are visible through any other wrapper of the same row.
		/// </summary>
		private C1DataRow _c1DataRow;
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "Research_data_workoutpower"; } }
		
		public int AthleteKey {
			// Ordinal 0 must hold a boxed Int32, and the rowset's column order must agree with
			// every ordinal below.
			get { return (int) this._c1DataRow.GetFieldValueNotNull(0);	}
			set { this._c1DataRow.SetFieldValue(0, value); }
		}
		
		public bool IsAthleteKeyNull() {
			return this._c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetAthleteKeyNull() {
			this._c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
		
		public int WOEventKey {
			// Column 1 is also read as int. Reordering columns in the rowset would silently shift
			// which value this property returns.
			get { return (int) this._c1DataRow.GetFieldValueNotNull(1);	}
			set { this._c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsWOEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetWOEventKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameWOEventKey { get { return "WOEventKey"; } }
		
		public string AthleteName {
			get { return (string) this._c1DataRow.GetFieldValueNotNull(2);	}
			set { this._c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsAthleteNameNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetAthleteNameNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameAthleteName { get { return "AthleteName"; } }
		
		public int Sum_Load {
			// The sums and averages at ordinals 3 to 7 are all unboxed as int, so a stored long or
			// double would throw InvalidCastException.
			get { return (int) this._c1DataRow.GetFieldValueNotNull(3);	}
			set { this._c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsSum_LoadNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetSum_LoadNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameSum_Load { get { return "Sum_Load"; } }
		
		public int Sum_Reps {
			get { return (int) this._c1DataRow.GetFieldValueNotNull(4);	}
			set { this._c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsSum_RepsNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetSum_RepsNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameSum_Reps { get { return "Sum_Reps"; } }
		
		public int Sum_WorkVolume {
			get { return (int) this._c1DataRow.GetFieldValueNotNull(5);	}
			set { this._c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsSum_WorkVolumeNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetSum_WorkVolumeNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameSum_WorkVolume { get { return "Sum_WorkVolume"; } }
		
		public int Avg_Rest {
			// Although the name suggests an average, the getter still requires a stored Int32,
			// with no rounding applied.
			get { return (int) this._c1DataRow.GetFieldValueNotNull(6);	}
			set { this._c1DataRow.SetFieldValue(6, value); }
		}
		
		public bool IsAvg_RestNull() {
			return this._c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetAvg_RestNull() {
			this._c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameAvg_Rest { get { return "Avg_Rest"; } }
		
		public int Avg_BPMdif {
			get { return (int) this._c1DataRow.GetFieldValueNotNull(7);	}
			set { this._c1DataRow.SetFieldValue(7, value); }
		}
		
		public bool IsAvg_BPMdifNull() {
			return this._c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetAvg_BPMdifNull() {
			this._c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameAvg_BPMdif { get { return "Avg_BPMdif"; } }
		
		public double Sum_Power {
			// Ordinal 8 must be a boxed double, unlike the int sums before it.
			get { return (double) this._c1DataRow.GetFieldValueNotNull(8);	}
			set { this._c1DataRow.SetFieldValue(8, value); }
		}
		
		public bool IsSum_PowerNull() {
			return this._c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetSum_PowerNull() {
			this._c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameSum_Power { get { return "Sum_Power"; } }
		
		public float Factor {
			// The cast needs a stored System.Single. A boxed double, such as one produced by a
			// double-typed column, throws on unboxing even when its value fits in a float.
			get { return (float) this._c1DataRow.GetFieldValueNotNull(9);	}
			set { this._c1DataRow.SetFieldValue(9, value); }
		}
		
		/// <summary>
		/// Allows testing ordinal 9 for null before the float cast runs.
		/// </summary>
		public bool IsFactorNull() {
			return this._c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetFactorNull() {
			this._c1DataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameFactor { get { return "Factor"; } }
		
		public string WOPlanTitle {
			get { return (string) this._c1DataRow.GetFieldValueNotNull(10);	}
			set { this._c1DataRow.SetFieldValue(10, value); }
		}
		
		public bool IsWOPlanTitleNull() {
			return this._c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetWOPlanTitleNull() {
			this._c1DataRow.SetFieldValueNull(10);
		}
		
		public static string FieldNameWOPlanTitle { get { return "WOPlanTitle"; } }
		
		public DateTime Workout_Date_From {
			// Ordinal 11 must hold a System.DateTime.
			get { return (DateTime) this._c1DataRow.GetFieldValueNotNull(11);	}
			set { this._c1DataRow.SetFieldValue(11, value); }
		}
		
		public bool IsWorkout_Date_FromNull() {
			return this._c1DataRow.IsFieldValueNull(11);
		}
		
		public void SetWorkout_Date_FromNull() {
			this._c1DataRow.SetFieldValueNull(11);
		}
		
		/// <summary>
		/// The column is named "Workout Date From" with spaces, while the C# property is
		/// Workout_Date_From. Name-based lookups must use this string.
		/// </summary>
		public static string FieldNameWorkout_Date_From { get { return "Workout Date From"; } }
		
		public DateTime Workout_Date_To {
			get { return (DateTime) this._c1DataRow.GetFieldValueNotNull(12);	}
			set { this._c1DataRow.SetFieldValue(12, value); }
		}
		
		public bool IsWorkout_Date_ToNull() {
			return this._c1DataRow.IsFieldValueNull(12);
		}
		
		public void SetWorkout_Date_ToNull() {
			this._c1DataRow.SetFieldValueNull(12);
		}
		
		/// <summary>
		/// As above, property Workout_Date_To maps to the column named "Workout Date To".
		/// </summary>
		public static string FieldNameWorkout_Date_To { get { return "Workout Date To"; } }
		
		/// <summary>
		/// Returns null when no parent row is found. Otherwise it wraps the parent directly,
		/// without repeating Obj's rowset check.
		/// </summary>
		public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			// This relation string must equal the one used by Research_Ath_infoRow in this set, or
			// the parent lookup and the child lookup stop naming the same relation.
			C1DataRow parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_workoutpower");
			return (parentRow == null)? null: new Research_Ath_infoRow(parentRow);
		}
	}
}
