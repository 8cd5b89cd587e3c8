/*
 * Exposes one row of the Research_data_MealFacts rowset in the ds_research_WO_mealfacts set as
 * twelve typed properties, each bound to a fixed column ordinal from 0 (AthleteKey) to 11
 * (SumDailyPercent). Each column has a getter that casts the stored value, a setter that writes it
 * back, and Is...Null and Set...Null methods for the null state. The static FieldName...
 * properties give the column names as the rowset spells them. GetResearch_Ath_infoRow climbs to
 * the parent athlete row through the relation that
 * Research_Ath_infoRow.GetResearch_data_MealFactsRows uses to come down.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_WO_mealfacts {
	
	/// <summary>
	///Represents a strongly typed Row in the Research_data_MealFacts DataTable.
	///</summary>
	public class Research_data_MealFactsRow {
		
		internal Research_data_MealFactsRow(C1DataRow c1DataRow) {
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null unless the row is non-null and its full rowset name matches
		/// "ds_research_WO_mealfacts" with "Research_data_MealFacts". Only this path checks the
		/// row's origin.
		/// </summary>
		public static Research_data_MealFactsRow Obj(C1DataRow c1DataRow) {
			if( c1DataRow == null || !c1DataRow.CheckFullRowsetName(
				"ds_research_WO_mealfacts" ,
				Research_data_MealFactsRow.TableViewName
			)) return null;
			
			return new Research_data_MealFactsRow(c1DataRow);
		}
		
		/// <summary>
		/// The wrapped row holds all state. The properties keep no copies, so every read and write
		/// goes straight to the C1DataRow.
		/// </summary>
		private C1DataRow _c1DataRow;
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "Research_data_MealFacts"; } }
		
		public int AthleteKey {
			// Columns are addressed by position, not by name, so the rowset's column order must
			// match these ordinals. If a column were inserted at position 1, every getter from
			// MealEventKey on would read its neighbour.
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
		
		public int MealEventKey {
			// Like AthleteKey, this needs a boxed Int32 at ordinal 1.
			get { return (int) this._c1DataRow.GetFieldValueNotNull(1);	}
			set { this._c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsMealEventKeyNull() {
			return this._c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealEventKeyNull() {
			this._c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealEventKey { get { return "MealEventKey"; } }
		
		public int FactKey {
			get { return (int) this._c1DataRow.GetFieldValueNotNull(2);	}
			set { this._c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsFactKeyNull() {
			return this._c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetFactKeyNull() {
			this._c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameFactKey { get { return "FactKey"; } }
		
		public string AthleteName {
			get { return (string) this._c1DataRow.GetFieldValueNotNull(3);	}
			set { this._c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsAthleteNameNull() {
			return this._c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetAthleteNameNull() {
			this._c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameAthleteName { get { return "AthleteName"; } }
		
		public string MealPlanName {
			get { return (string) this._c1DataRow.GetFieldValueNotNull(4);	}
			set { this._c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsMealPlanNameNull() {
			return this._c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetMealPlanNameNull() {
			this._c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameMealPlanName { get { return "MealPlanName"; } }
		
		public DateTime Date_From {
			// Unboxing requires a stored System.DateTime at ordinal 5, and any other stored type
			// throws InvalidCastException.
			get { return (DateTime) this._c1DataRow.GetFieldValueNotNull(5);	}
			set { this._c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsDate_FromNull() {
			return this._c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetDate_FromNull() {
			this._c1DataRow.SetFieldValueNull(5);
		}
		
		/// <summary>
		/// The column name contains a space, "Date From", while the property name uses an
		/// underscore, so code that looks columns up by name must use this property rather than the
		/// C# member name.
		/// </summary>
		public static string FieldNameDate_From { get { return "Date From"; } }
		
		public DateTime Date_To {
			get { return (DateTime) this._c1DataRow.GetFieldValueNotNull(6);	}
			set { this._c1DataRow.SetFieldValue(6, value); }
		}
		
		public bool IsDate_ToNull() {
			return this._c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetDate_ToNull() {
			this._c1DataRow.SetFieldValueNull(6);
		}
		
		/// <summary>
		/// The same mapping applies here: property Date_To corresponds to the column named "Date
		/// To".
		/// </summary>
		public static string FieldNameDate_To { get { return "Date To"; } }
		
		public int DisplaySeq {
			get { return (int) this._c1DataRow.GetFieldValueNotNull(7);	}
			set { this._c1DataRow.SetFieldValue(7, value); }
		}
		
		public bool IsDisplaySeqNull() {
			return this._c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetDisplaySeqNull() {
			this._c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameDisplaySeq { get { return "DisplaySeq"; } }
		
		public string FactDesc {
			get { return (string) this._c1DataRow.GetFieldValueNotNull(8);	}
			set { this._c1DataRow.SetFieldValue(8, value); }
		}
		
		public bool IsFactDescNull() {
			return this._c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetFactDescNull() {
			this._c1DataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameFactDesc { get { return "FactDesc"; } }
		
		public string FactUOMDesc {
			get { return (string) this._c1DataRow.GetFieldValueNotNull(9);	}
			set { this._c1DataRow.SetFieldValue(9, value); }
		}
		
		public bool IsFactUOMDescNull() {
			return this._c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetFactUOMDescNull() {
			this._c1DataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameFactUOMDesc { get { return "FactUOMDesc"; } }
		
		public double SumFactValue {
			// Ordinal 10 must hold a boxed double. A boxed float or decimal, for example, fails
			// the unboxing cast even though it converts numerically.
			get { return (double) this._c1DataRow.GetFieldValueNotNull(10);	}
			set { this._c1DataRow.SetFieldValue(10, value); }
		}
		
		/// <summary>
		/// Lets callers detect a null sum before the getter casts the value.
		/// </summary>
		public bool IsSumFactValueNull() {
			return this._c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetSumFactValueNull() {
			this._c1DataRow.SetFieldValueNull(10);
		}
		
		public static string FieldNameSumFactValue { get { return "SumFactValue"; } }
		
		public double SumDailyPercent {
			// Ordinal 11 must hold a boxed double, the same rule as SumFactValue.
			get { return (double) this._c1DataRow.GetFieldValueNotNull(11);	}
			set { this._c1DataRow.SetFieldValue(11, value); }
		}
		
		public bool IsSumDailyPercentNull() {
			return this._c1DataRow.IsFieldValueNull(11);
		}
		
		public void SetSumDailyPercentNull() {
			this._c1DataRow.SetFieldValueNull(11);
		}
		
		public static string FieldNameSumDailyPercent { get { return "SumDailyPercent"; } }
		
		/// <summary>
		/// Returns the parent athlete row when the relation finds one, otherwise null. The wrapper
		/// is built without Obj's rowset check.
		/// </summary>
		public Research_Ath_infoRow GetResearch_Ath_infoRow() {
			// This relation name must match the one used by
			// Research_Ath_infoRow.GetResearch_data_MealFactsRows and its RelationName property.
			C1DataRow parentRow = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_MealFacts");
			return (parentRow == null)? null: new Research_Ath_infoRow(parentRow);
		}
	}
}
