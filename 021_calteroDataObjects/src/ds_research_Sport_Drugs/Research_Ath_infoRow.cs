/*
 * Wraps a C1DataRow from the Research_Ath_info table view of ds_research_Sport_Drugs in typed
 * accessors. Obj checks which rowset the row belongs to before wrapping it. Each property reads or
 * writes a column by its ordinal. The child accessors follow named relations and wrap the related
 * Research_data_Sport and Research_data_drugs rows. The wrapper's only instance state is the row
 * reference, so every read and write goes straight to the shared underlying row.
 */
using C1.Data;

namespace caltero.DataObjects.ds_research_Sport_Drugs
{
	public class Research_Ath_infoRow
	{
		private C1DataRow _c1DataRow;
		
		internal Research_Ath_infoRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// This returns null for a null row and also for a row from any other rowset, so callers
		/// must null-check the result. The internal constructor skips this check.
		/// </summary>
		public static Research_Ath_infoRow Obj(C1DataRow c1DataRow)
		{
			if ((c1DataRow != null) 
						&& c1DataRow.CheckFullRowsetName("ds_research_Sport_Drugs", "Research_Ath_info"))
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
             	// This is an unboxing cast, so the stored value must be a boxed int exactly. A
             	// boxed long or short throws InvalidCastException.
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
		/// Relation name: Research_Ath_info - Research_data_Sport
		public Research_data_SportRow[] GetResearch_data_SportRows()
		{
			// This string must stay identical to
			// RelationNameResearch_Ath_info___Research_data_Sport and to the one used by
			// Research_data_SportRow.GetResearch_Ath_infoRow.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_Sport");
			int length = c1DataRows.Length;
			Research_data_SportRow[] outputRows = new Research_data_SportRow[(uint)length];
			
			for (int ctr = 0; ctr < length; ctr++)
			{
				// Children are wrapped through the internal constructor, so they skip Obj's rowset
				// check. If GetChildRows returns zero rows, length 0 yields an empty array.
				outputRows[ctr] = new Research_data_SportRow(c1DataRows[ctr]);
			}
			
			return outputRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_Sport
		{
			get
			{
				return "Research_Ath_info - Research_data_Sport";
			}
		}
		
		/// Relation name: Research_Ath_info - Research_data_drugs
		public Research_data_drugsRow[] GetResearch_data_drugsRows()
		{
			// This relation string must match RelationNameResearch_Ath_info___Research_data_drugs
			// and the parent lookup in Research_data_drugsRow.
			C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Research_Ath_info - Research_data_drugs");
			int length = c1DataRows.Length;
			Research_data_drugsRow[] outputRows = new Research_data_drugsRow[(uint)length];
			
			for (int ctr = 0; ctr < length; ctr++)
			{
				outputRows[ctr] = new Research_data_drugsRow(c1DataRows[ctr]);
			}
			
			return outputRows;
		}
		
		public static string RelationNameResearch_Ath_info___Research_data_drugs
		{
			get
			{
				return "Research_Ath_info - Research_data_drugs";
			}
		}
		
	#endregion
	}
}
