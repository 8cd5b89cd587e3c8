/*
 * Presents one Research_data_recup row of the ds_research_WO_recup set through six typed columns,
 * at ordinals 0 (AthleteKey) through 5 (Avg_score). Each column has a getter that unboxes to the
 * declared type, a setter, and a null test and null setter. The FieldName properties give the
 * column names as the rowset spells them. GetResearch_Ath_infoRow reaches the parent athlete
 * through the relation that Research_Ath_infoRow.GetResearch_data_recupRows walks downward.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_WO_recup {
	
	/// <summary>
	///Represents a strongly typed Row in the Research_data_recup DataTable.
	///</summary>
	public class Research_data_recupRow {
		
		internal Research_data_recupRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null unless the row exists and its full rowset name matches
		/// "ds_research_WO_recup" with "Research_data_recup".
		/// </summary>
		public static Research_data_recupRow Obj(C1DataRow c1DataRow) {
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(
				"ds_research_WO_recup" ,
				Research_data_recupRow.TableViewName
			)) return null;
			
			return new Research_data_recupRow(c1DataRow);
		}
		
		private C1DataRow _c1DataRow;
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "Research_data_recup"; } }
		
		public int AthleteKey {
			// Columns are read by ordinal, so the rowset's column order has to match 0 through 5
			// exactly.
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
		
		public int RecupEventKey {
			get { return (int) this._c1DataRow.GetFieldValueNotNull(1);	}
			set { this._c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsRecupEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetRecupEventKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameRecupEventKey { get { return "RecupEventKey"; } }
		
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
		
		public DateTime Date_From {
			// Ordinal 3 must hold a System.DateTime. Check IsDate_FromNull when the column may be
			// empty.
			get { return (DateTime) this._c1DataRow.GetFieldValueNotNull(3);	}
			set { this._c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsDate_FromNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetDate_FromNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		/// <summary>
		/// The column is named "Date From" with a space, not the underscore of the property name.
		/// </summary>
		public static string FieldNameDate_From { get { return "Date From"; } }
		
		public DateTime Date_To {
			get { return (DateTime) this._c1DataRow.GetFieldValueNotNull(4);	}
			set { this._c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsDate_ToNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetDate_ToNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameDate_To { get { return "Date To"; } }
		
		public double Avg_score {
			// The getter needs a boxed double. A boxed float or decimal at ordinal 5 would throw
			// InvalidCastException.
			get { return (double) this._c1DataRow.GetFieldValueNotNull(5);	}
			set { this._c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsAvg_scoreNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetAvg_scoreNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameAvg_score { get { return "Avg_score"; } }
		
		/// <summary>
		/// Returns null if the relation yields no parent. Otherwise it wraps the parent without
		/// Obj's check.
		/// </summary>
		public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			C1DataRow parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_recup");
			return (parentRow == null)? null: new Research_Ath_infoRow(parentRow);
		}
	}
}
