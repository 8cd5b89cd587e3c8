/*
 * Wraps a Research_Ath_info row of the ds_research_WO_recup set and reads and writes its two
 * columns by ordinal: 0 holds AthleteKey and 1 holds AthleteName. Obj admits only rows whose full
 * rowset name matches this set and table, and returns null otherwise. The internal constructor
 * wraps without checking. Two methods descend through named relations to recup and workoutpower
 * child rows. Research_data_recupRow climbs back through the same recup relation name.
 */
using C1.Data;

namespace caltero.DataObjects.ds_research_WO_recup {
	/// <summary>
	///Represents a strongly typed Row in the Research_Ath_info DataTable.
	///</summary>
	public class Research_Ath_infoRow {
		
		internal Research_Ath_infoRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Gives null for a null row or a row from any other set or table, including the same-named
		/// table in the drug or mealfacts sets.
		/// </summary>
		public static Research_Ath_infoRow Obj(C1DataRow c1DataRow) {
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(
				"ds_research_WO_recup" ,
				Research_Ath_infoRow.TableViewName
			)) return null;
			
			return new Research_Ath_infoRow(c1DataRow);
		}
		
		private C1DataRow _c1DataRow;
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "Research_Ath_info"; } }
		
		public int AthleteKey {
			// The stored value at ordinal 0 must be exactly a boxed Int32 for this cast to
			// succeed.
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
		public Research_data_recupRow[] GetResearch_data_recupRows() {
			// Research_data_recupRow.GetResearch_Ath_infoRow uses this same relation name, and
			// RelationNameResearch_Ath_info___Research_data_recup repeats it, so all three must
			// agree.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_recup");
			int childRowsLength = childRows.Length;
			// The uint cast leaves the non-negative length unchanged. An athlete with no recup
			// rows gets an empty array.
			Research_data_recupRow[] typedChildRows = new Research_data_recupRow[(uint)childRowsLength];
			for(int i = 0; i < childRowsLength; i++) {
				typedChildRows[i] = new Research_data_recupRow(childRows[i]);
			}
			return typedChildRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_recup { get { return "Research_Ath_info - Research_data_recup"; } }
		public Research_data_workoutpowerRow[] GetResearch_data_workoutpowerRows() {
			// The relation literal must stay in step with
			// RelationNameResearch_Ath_info___Research_data_workoutpower.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_workoutpower");
			int childRowsLength = childRows.Length;
			// Each child row gets a new wrapper through the internal constructor, without Obj's
			// rowset check.
			Research_data_workoutpowerRow[] typedChildRows = new Research_data_workoutpowerRow[(uint)childRowsLength];
			for(int i = 0; i < childRowsLength; i++) {
				typedChildRows[i] = new Research_data_workoutpowerRow(childRows[i]);
			}
			return typedChildRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_workoutpower { get { return "Research_Ath_info - Research_data_workoutpower"; } }
	}
}
