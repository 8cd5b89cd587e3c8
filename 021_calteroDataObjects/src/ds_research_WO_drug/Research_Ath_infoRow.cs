/*
 * Wraps one C1DataRow of the Research_Ath_info rowset in the ds_research_WO_drug set, and reads
 * and writes its two columns by ordinal position: 0 holds AthleteKey and 1 holds AthleteName. Obj
 * is the checked way in, because it returns null unless the row belongs to this set and table. The
 * internal constructor accepts any row as it is. The two Get...Rows methods follow named relations
 * from this row to its child rows and wrap each child in its typed class.
 */
using C1.Data;

namespace caltero.DataObjects.ds_research_WO_drug {
	/// <summary>
	///Represents a strongly typed Row in the Research_Ath_info DataTable.
	///</summary>
	public class Research_Ath_infoRow {
		
		internal Research_Ath_infoRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null for a null row, or for one whose full rowset name does not match
		/// ds_research_WO_drug plus TableViewName, so callers must test the result before use.
		/// </summary>
		public static Research_Ath_infoRow Obj(C1DataRow c1DataRow) {
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(
				"ds_research_WO_drug" ,
				Research_Ath_infoRow.TableViewName
			)) return null;
			
			return new Research_Ath_infoRow(c1DataRow);
		}
		
		private C1DataRow _c1DataRow;
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "Research_Ath_info"; } }
		
		public int AthleteKey {
			// Unboxing needs the stored object to be exactly an int. A boxed long, for example,
			// would throw InvalidCastException here.
			get { return (int) this._c1DataRow.GetFieldValueNotNull(0);	}
			set { this._c1DataRow.SetFieldValue(0, value); }
		}
		
		/// <summary>
		/// Lets callers test column 0 before reading it through the typed getter.
		/// </summary>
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
		public Research_data_workoutpowerRow[] GetResearch_data_workoutpowerRows() {
			// This literal must stay equal to the string returned by
			// RelationNameResearch_Ath_info___Research_data_workoutpower, since callers may use
			// that property to name the same relation.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_workoutpower");
			int childRowsLength = childRows.Length;
			// A length is never negative, so the uint cast keeps its value. With no child rows the
			// method returns an empty array rather than null.
			Research_data_workoutpowerRow[] typedChildRows = new Research_data_workoutpowerRow[(uint)childRowsLength];
			for(int i = 0; i < childRowsLength; i++) {
				typedChildRows[i] = new Research_data_workoutpowerRow(childRows[i]);
			}
			return typedChildRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_workoutpower { get { return "Research_Ath_info - Research_data_workoutpower"; } }
		public Research_data_drugsRow[] GetResearch_data_drugsRows() {
			// The relation name here is repeated in
			// RelationNameResearch_Ath_info___Research_data_drugs below, and both copies must be
			// changed together.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_drugs");
			int childRowsLength = childRows.Length;
			Research_data_drugsRow[] typedChildRows = new Research_data_drugsRow[(uint)childRowsLength];
			for(int i = 0; i < childRowsLength; i++) {
				typedChildRows[i] = new Research_data_drugsRow(childRows[i]);
			}
			return typedChildRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_drugs { get { return "Research_Ath_info - Research_data_drugs"; } }
	}
}
