/*
 * Gives typed access to one C1DataRow of the Research_Ath_info table in the
 * ds_research_Diet_readings dataset. Obj is the public entry point: it wraps a raw row only after
 * checking that the row belongs to that dataset and table. Each column is read, written, tested
 * for null and set to null by its column index. The relation methods follow named relations to
 * child rows and wrap each child.
 */
using C1.Data;

//
// Class wrappers around data rows & views
//

namespace  caltero.DataObjects.ds_research_Diet_readings{

	public class  Research_Ath_infoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Research_Ath_infoRow (C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Returns null for a null row, or for a row from any other dataset or table. A non-null
		/// result therefore always wraps a Research_Ath_info row of this dataset.
		/// </summary>
		public static Research_Ath_infoRow Obj(C1.Data.C1DataRow row)
		{
			if (row == null)
				return null;

			if (!row.CheckFullRowsetName("ds_research_Diet_readings", "Research_Ath_info"))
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
			// The column is read by position 0, so this getter depends on AthleteKey staying first
			// in the table's column order.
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

		public Research_Data_DietReadingsRow[] GetResearch_Data_DietReadingsRows () 
		{
			// This literal must match RelationNameResearch_Ath_info___Research_Data_DietReadings.
			// Each child is wrapped directly, without the Obj check. Zero children leave the loop
			// unrun, and an empty array is returned.
			C1.Data.C1DataRow[]  childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_DietReadings");
			int n = childRows.Length;
			Research_Data_DietReadingsRow[] retRows = new Research_Data_DietReadingsRow[n];
			for (int i = 0; i < n; ++i) {
				retRows[i] = new Research_Data_DietReadingsRow (childRows[i]);
			}
			return retRows;
		}

		public static string RelationNameResearch_Ath_info___Research_Data_DietReadings
		{
		 get {return "Research_Ath_info - Research_Data_DietReadings";}
		}

		public Research_data_dietactualreadRow[] GetResearch_data_dietactualreadRows () 
		{
			C1.Data.C1DataRow[]  childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_dietactualread");
			int n = childRows.Length;
			Research_data_dietactualreadRow[] retRows = new Research_data_dietactualreadRow[n];
			for (int i = 0; i < n; ++i) {
				retRows[i] = new Research_data_dietactualreadRow (childRows[i]);
			}
			return retRows;
		}

		public static string RelationNameResearch_Ath_info___Research_data_dietactualread
		{
		 get {return "Research_Ath_info - Research_data_dietactualread";}
		}
	}//Research_Ath_infoRow
}
