/*
 * Gives typed access to a Research_Ath_info row in the ds_research_WO_mealfacts set, with
 * AthleteKey at column 0 and AthleteName at column 1. Obj checks that the wrapped row comes from
 * this set and table, and the internal constructor skips that check.
 * GetResearch_data_workoutpowerRows and GetResearch_data_MealFactsRows walk two named relations
 * down to child rows. The matching child classes walk back up through the same relation names in
 * GetResearch_Ath_infoRow, so a rename must touch both sides.
 */
using C1.Data;

namespace caltero.DataObjects.ds_research_WO_mealfacts {
	/// <summary>
	///Represents a strongly typed Row in the Research_Ath_info DataTable.
	///</summary>
	public class Research_Ath_infoRow {
		
		internal Research_Ath_infoRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Yields null when the row is null or when CheckFullRowsetName rejects the pair
		/// "ds_research_WO_mealfacts" / "Research_Ath_info". A row from the drug or recup set is
		/// rejected even though its table name is the same.
		/// </summary>
		public static Research_Ath_infoRow Obj(C1DataRow c1DataRow) {
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(
				"ds_research_WO_mealfacts" ,
				Research_Ath_infoRow.TableViewName
			)) return null;
			
			return new Research_Ath_infoRow(c1DataRow);
		}
		
		private C1DataRow _c1DataRow;
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "Research_Ath_info"; } }
		
		public int AthleteKey {
			// The getter casts the boxed value straight to int, so the column's stored type must
			// be Int32.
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
		
		/// <summary>
		/// Column 1 is read with a reference cast, so a stored value of another type throws
		/// InvalidCastException.
		/// </summary>
		public string AthleteName {
			get { return (string) this._c1DataRow.GetFieldValueNotNull(1);	}
			set { this._c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsAthleteNameNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetAthleteNameNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteName { get { return "AthleteName"; } }
		public Research_data_workoutpowerRow[] GetResearch_data_workoutpowerRows() {
			// The same string appears in Research_data_workoutpowerRow.GetParentRow, and both ends
			// need to agree.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_workoutpower");
			int childRowsLength = childRows.Length;
			Research_data_workoutpowerRow[] typedChildRows = new Research_data_workoutpowerRow[(uint)childRowsLength];
			for(int i = 0; i < childRowsLength; i++) {
				typedChildRows[i] = new Research_data_workoutpowerRow(childRows[i]);
			}
			return typedChildRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_workoutpower { get { return "Research_Ath_info - Research_data_workoutpower"; } }
		public Research_data_MealFactsRow[] GetResearch_data_MealFactsRows() {
			// Research_data_MealFactsRow.GetResearch_Ath_infoRow looks up its parent through this
			// same relation name.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_MealFacts");
			int childRowsLength = childRows.Length;
			// No children yields a zero-length array, and each element is a fresh wrapper built
			// with the unchecked internal constructor.
			Research_data_MealFactsRow[] typedChildRows = new Research_data_MealFactsRow[(uint)childRowsLength];
			for(int i = 0; i < childRowsLength; i++) {
				typedChildRows[i] = new Research_data_MealFactsRow(childRows[i]);
			}
			return typedChildRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_MealFacts { get { return "Research_Ath_info - Research_data_MealFacts"; } }
	}
}
