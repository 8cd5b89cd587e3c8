/*
 * Wraps a C1DataRow from the Research_Ath_info table view of ds_research_blood_readings. It is a
 * separate class from the ds_research_Sport_Drugs type of the same name, and it checks a different
 * dataset name. Obj validates the rowset and then wraps the row. The two properties read and write
 * columns 0 and 1. The child accessors follow named relations to wrap the Research_data_Readings
 * and Research_Data_BloodType rows that point back at this athlete.
 */
using C1.Data;

namespace caltero.DataObjects.ds_research_blood_readings
{
	public class Research_Ath_infoRow
	{
		private C1DataRow _c1DataRow;
		
		internal Research_Ath_infoRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// This returns null for a null row or for a row whose rowset is not
		/// ds_research_blood_readings / Research_Ath_info. A row from the Sport_Drugs dataset is
		/// rejected here.
		/// </summary>
		public static Research_Ath_infoRow Obj(C1DataRow c1DataRow)
		{
			if ((c1DataRow != null) 
						&& c1DataRow.CheckFullRowsetName("ds_research_blood_readings", "Research_Ath_info"))
			{
				return new Research_Ath_infoRow(c1DataRow);
			}
			
			return null;
		}
		
		public C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}
		
		public static string TableViewName
		{
			get
			{
				return "Research_Ath_info";
			}
		}
		
		public int AthleteKey
		{
			get
			{
             	// Unboxing requires a boxed int. Other numeric types throw InvalidCastException.
             	return (int)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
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
			get
			{
				return "AthleteKey";
			}
		}
		
		public string AthleteName
		{
			get
			{
             	return (string)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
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
			get
			{
				return "AthleteName";
			}
		}
		
	#region Child Rows accessor methods
		/// Relation name: Research_Ath_info - Research_data_Readings
		public Research_data_ReadingsRow[] GetResearch_data_ReadingsRows()
		{
			// This string must stay equal to
			// RelationNameResearch_Ath_info___Research_data_Readings and to the parent lookup in
			// Research_data_ReadingsRow.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_Readings");
			int length = c1DataRows.Length;
			Research_data_ReadingsRow[] outputRows = new Research_data_ReadingsRow[(uint)length];
			
			for (int ctr = 0; ctr < length; ctr++)
			{
				// Children are wrapped without Obj's rowset check. Zero child rows give an empty
				// array.
				outputRows[ctr] = new Research_data_ReadingsRow(c1DataRows[ctr]);
			}
			
			return outputRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_Readings
		{
			get
			{
				return "Research_Ath_info - Research_data_Readings";
			}
		}
		
		/// Relation name: Research_Ath_info - Research_Data_BloodType
		public Research_Data_BloodTypeRow[] GetResearch_Data_BloodTypeRows()
		{
			// This relation string is shared with
			// RelationNameResearch_Ath_info___Research_Data_BloodType and with
			// Research_Data_BloodTypeRow.GetResearch_Ath_infoRow.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_Data_BloodType");
			int length = c1DataRows.Length;
			Research_Data_BloodTypeRow[] outputRows = new Research_Data_BloodTypeRow[(uint)length];
			
			for (int ctr = 0; ctr < length; ctr++)
			{
				outputRows[ctr] = new Research_Data_BloodTypeRow(c1DataRows[ctr]);
			}
			
			return outputRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_Data_BloodType
		{
			get
			{
				return "Research_Ath_info - Research_Data_BloodType";
			}
		}
		
	#endregion
	}
}
