/*
 * Gives typed access to one row of the Research_data_drugs table view in ds_research_Sport_Drugs.
 * Obj validates the rowset before wrapping the row. Each column's getter, setter, IsNull, SetNull
 * and static name work on one fixed ordinal. GetResearch_Ath_infoRow reaches the owning athlete
 * row through the relation that Research_Ath_infoRow.GetResearch_data_drugsRows walks downward.
 * All access goes through the single wrapped C1DataRow.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_Sport_Drugs
{
	public class Research_data_drugsRow
	{
		private C1DataRow _c1DataRow;
		
		internal Research_data_drugsRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// This gives null for a null row or for a row not in ds_research_Sport_Drugs /
		/// Research_data_drugs. The constructor it calls does no checking of its own.
		/// </summary>
		public static Research_data_drugsRow Obj(C1DataRow c1DataRow)
		{
			if ((c1DataRow != null) 
						&& c1DataRow.CheckFullRowsetName("ds_research_Sport_Drugs", "Research_data_drugs"))
			{
				return new Research_data_drugsRow(c1DataRow);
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
				return "Research_data_drugs";
			}
		}
		
		/// <summary>
		/// Columns use ordinals 0 through 9. Each member of a column must use the same ordinal, and
		/// that ordinal must match the column's position in the view, because the FieldName strings
		/// are not used to look fields up.
		/// </summary>
		public int AthleteKey
		{
			get
			{
             	// This unboxing cast throws InvalidCastException unless the field holds a boxed
             	// int.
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
		
		public int SupplementEventKey
		{
			get
			{
             	return (int)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsSupplementEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetSupplementEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSupplementEventKey
		{
			get
			{
				return "SupplementEventKey";
			}
		}
		
		public int SupplementKey
		{
			get
			{
             	return (int)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSupplementKey
		{
			get
			{
				return "SupplementKey";
			}
		}
		
		public string AthleteName
		{
			get
			{
             	return (string)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		
		public DateTime Intake_Date_From
		{
			get
			{
             	// The field must hold a boxed DateTime for this cast to succeed.
             	return (DateTime)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsIntake_Date_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetIntake_Date_FromNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameIntake_Date_From
		{
			get
			{
				// The column name has spaces, so it differs from Intake_Date_From. Use this string
				// for name lookups.
				return "Intake Date From";
			}
		}
		
		public DateTime Intake_Date_To
		{
			get
			{
             	return (DateTime)(_c1DataRow.GetFieldValueNotNull(5));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsIntake_Date_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetIntake_Date_ToNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameIntake_Date_To
		{
			get
			{
				// Same spacing rule as Intake Date From.
				return "Intake Date To";
			}
		}
		
		public string SupplementPlanName
		{
			get
			{
             	return (string)(_c1DataRow.GetFieldValueNotNull(6));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsSupplementPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetSupplementPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameSupplementPlanName
		{
			get
			{
				return "SupplementPlanName";
			}
		}
		
		public string DrugName
		{
			get
			{
             	// A null-typed reference cast to string succeeds, but a non-string value throws.
             	return (string)(_c1DataRow.GetFieldValueNotNull(7));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsDrugNameNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetDrugNameNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameDrugName
		{
			get
			{
				return "DrugName";
			}
		}
		
		public double Sum_ServingAmount
		{
			get
			{
             	// The value must be a boxed double exactly. A boxed decimal or float throws on
             	// unboxing.
             	return (double)(_c1DataRow.GetFieldValueNotNull(8));
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}
		
		public bool IsSum_ServingAmountNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetSum_ServingAmountNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameSum_ServingAmount
		{
			get
			{
				// This name keeps its underscore and matches the property name, unlike the date
				// columns.
				return "Sum_ServingAmount";
			}
		}
		
		public string UOMDesc
		{
			get
			{
             	return (string)(_c1DataRow.GetFieldValueNotNull(9));
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}
		
		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameUOMDesc
		{
			get
			{
				return "UOMDesc";
			}
		}
		
	#region Parent Row accessor methods
		/// Relation name: Research_Ath_info - Research_data_drugs
		public Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// The relation string must match RelationNameResearch_Ath_info___Research_data_drugs
			// in Research_Ath_infoRow. The method returns null when the row has no parent.
			C1DataRow row = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_drugs");
			return row == null ? null : new Research_Ath_infoRow(row);
		}
		
	#endregion
	}
}
