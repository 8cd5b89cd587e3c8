/*
 * Wraps an athlete row of the ds_research_WO_reading rowset, which is the parent side of two
 * relations: one to readings and one to workout power rows. Its key and name columns follow the
 * same typed-property pattern as the child wrappers. Each Get...Rows method turns the loosely
 * typed child rows into typed wrappers.
 */
namespace caltero.DataObjects.ds_research_WO_reading
{
	public class Research_Ath_infoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Research_Ath_infoRow(C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}
		
		// returns a typed data row
		public static Research_Ath_infoRow Obj(C1.Data.C1DataRow c1DataRow) 
		{
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_research_WO_reading", "Research_Ath_info"))
				return null;
				
			return new Research_Ath_infoRow(c1DataRow);
		}
		
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName
		{
			get { return "Research_Ath_info"; }
		}
		
		public int AthleteKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameAthleteKey
		{
			get { return "AthleteKey"; }
		}
		
		public string AthleteName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteName
		{
			get { return "AthleteName"; }
		}
		
		public Research_data_ReadingsRow[] GetResearch_data_ReadingsRows()
		{
			// This literal must equal RelationNameResearch_Ath_info___Research_data_Readings and
			// the string used by Research_data_ReadingsRow.GetResearch_Ath_infoRow; renaming one
			// without the others breaks navigation in that direction.
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_Readings");
			int count = childRows.Length;
			// Builds a new array on each call, in the order the children are returned: three
			// readings give a three-element array, and no children give an empty array, not null.
			// Children are wrapped with the internal constructor, which skips the rowset check
			// done by Obj.
			Research_data_ReadingsRow[] rows = new Research_data_ReadingsRow[count];
			for (int i = 0; i < count; i++)
			{
				rows[i] = new Research_data_ReadingsRow(childRows[i]);
			}
			return rows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_Readings
		{
			get { return "Research_Ath_info - Research_data_Readings"; }
		}
		
		public Research_data_workoutpowerRow[] GetResearch_data_workoutpowerRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_workoutpower");
			int count = childRows.Length;
			// Works the same way as the readings method, but over the workout power relation,
			// whose literal must match the one in Research_data_workoutpowerRow.
			Research_data_workoutpowerRow[] rows = new Research_data_workoutpowerRow[count];
			for (int i = 0; i < count; i++)
			{
				rows[i] = new Research_data_workoutpowerRow(childRows[i]);
			}
			return rows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_workoutpower
		{
			get { return "Research_Ath_info - Research_data_workoutpower"; }
		}
	}
}
