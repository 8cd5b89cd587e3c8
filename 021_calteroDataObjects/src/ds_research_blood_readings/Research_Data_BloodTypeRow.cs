/*
 * Gives typed access to one row of the Research_Data_BloodType table view in
 * ds_research_blood_readings. Obj validates the rowset before wrapping the row. Each of the eight
 * columns has a getter, a setter, an IsNull test, a SetNull call and a static name, all bound to
 * one ordinal. GetResearch_Ath_infoRow returns the owning athlete row through the relation that
 * the athlete class walks in the other direction.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_blood_readings
{
	public class Research_Data_BloodTypeRow
	{
		private C1DataRow _c1DataRow;
		
		internal Research_Data_BloodTypeRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// This returns null when the row is null or belongs to another rowset, so the result must
		/// be checked before use.
		/// </summary>
		public static Research_Data_BloodTypeRow Obj(C1DataRow c1DataRow)
		{
			if ((c1DataRow != null) 
						&& c1DataRow.CheckFullRowsetName("ds_research_blood_readings", "Research_Data_BloodType"))
			{
				return new Research_Data_BloodTypeRow(c1DataRow);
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
				return "Research_Data_BloodType";
			}
		}
		
		/// <summary>
		/// Ordinals run from 0 through 7. Every member of a column shares one ordinal that must
		/// match its position in the view. The FieldName strings play no part in field access.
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
		
		public int MealEventKey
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
		
		public bool IsMealEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetMealEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameMealEventKey
		{
			get
			{
				return "MealEventKey";
			}
		}
		
		public int BloodTypeKey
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
		
		public bool IsBloodTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetBloodTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameBloodTypeKey
		{
			get
			{
				return "BloodTypeKey";
			}
		}
		
		public string BloodTypeDesc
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
		
		public bool IsBloodTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetBloodTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameBloodTypeDesc
		{
			get
			{
				return "BloodTypeDesc";
			}
		}
		
		public string AthleteName
		{
			get
			{
             	return (string)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		
		public DateTime Date_From
		{
			get
			{
             	// The stored value must be a boxed DateTime.
             	return (DateTime)(_c1DataRow.GetFieldValueNotNull(5));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsDate_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetDate_FromNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameDate_From
		{
			get
			{
				// The column name uses spaces where the property uses an underscore, so lookups by
				// name must use this string.
				return "Date From";
			}
		}
		
		public DateTime Date_To
		{
			get
			{
             	return (DateTime)(_c1DataRow.GetFieldValueNotNull(6));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsDate_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetDate_ToNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameDate_To
		{
			get
			{
				return "Date To";
			}
		}
		
		public double Comply_Level_Reading
		{
			get
			{
             	// This unboxes a double. A value stored as decimal or float throws
             	// InvalidCastException.
             	return (double)(_c1DataRow.GetFieldValueNotNull(7));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsComply_Level_ReadingNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetComply_Level_ReadingNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameComply_Level_Reading
		{
			get
			{
				// Unlike the date columns, this name keeps its underscores and matches the
				// property name.
				return "Comply_Level_Reading";
			}
		}
		
	#region Parent Row accessor methods
		/// Relation name: Research_Ath_info - Research_Data_BloodType
		public Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// The relation string must match the one in Research_Ath_infoRow for this child set.
			// The method returns null when no parent row exists.
			C1DataRow row = _c1DataRow.GetParentRow("Research_Ath_info - Research_Data_BloodType");
			return row == null ? null : new Research_Ath_infoRow(row);
		}
		
	#endregion
	}
}
