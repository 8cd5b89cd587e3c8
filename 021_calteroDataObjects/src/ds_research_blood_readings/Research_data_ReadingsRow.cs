/*
 * Gives typed access to one row of the Research_data_Readings table view in
 * ds_research_blood_readings. Obj validates the rowset before wrapping the row. Each of the eleven
 * columns has a getter, a setter, an IsNull test, a SetNull call and a static name bound to one
 * ordinal. GetResearch_Ath_infoRow climbs back to the athlete row that
 * Research_Ath_infoRow.GetResearch_data_ReadingsRows descends from. Reads and writes go directly
 * to the single wrapped C1DataRow.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_blood_readings
{
	public class Research_data_ReadingsRow
	{
		private C1DataRow _c1DataRow;
		
		internal Research_data_ReadingsRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// This returns null for a null row or for a row not in ds_research_blood_readings /
		/// Research_data_Readings. The internal constructor does no check.
		/// </summary>
		public static Research_data_ReadingsRow Obj(C1DataRow c1DataRow)
		{
			if ((c1DataRow != null) 
						&& c1DataRow.CheckFullRowsetName("ds_research_blood_readings", "Research_data_Readings"))
			{
				return new Research_data_ReadingsRow(c1DataRow);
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
				return "Research_data_Readings";
			}
		}
		
		/// <summary>
		/// Columns use ordinals 0 through 10. ReadingTypeKey sits at 10, after ReadingValue, so
		/// ordinal order does not group the key columns together. Each column's four members must
		/// share the same ordinal.
		/// </summary>
		public int AthleteKey
		{
			get
			{
             	// This unboxing cast needs a boxed int and throws InvalidCastException for other
             	// numeric types.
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
		
		public int ReadingEventKey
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
		
		public bool IsReadingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetReadingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameReadingEventKey
		{
			get
			{
				return "ReadingEventKey";
			}
		}
		
		public int ReadingEventTakenKey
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
		
		public bool IsReadingEventTakenKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetReadingEventTakenKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameReadingEventTakenKey
		{
			get
			{
				return "ReadingEventTakenKey";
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
		
		public string ReadingPlanName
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
		
		public bool IsReadingPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetReadingPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameReadingPlanName
		{
			get
			{
				return "ReadingPlanName";
			}
		}
		
		public string ReadingTimingDesc
		{
			get
			{
             	return (string)(_c1DataRow.GetFieldValueNotNull(5));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsReadingTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetReadingTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameReadingTimingDesc
		{
			get
			{
				return "ReadingTimingDesc";
			}
		}
		
		public string ReadingTypeDesc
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
		
		public bool IsReadingTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetReadingTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameReadingTypeDesc
		{
			get
			{
				return "ReadingTypeDesc";
			}
		}
		
		public DateTime Reading_Date_From
		{
			get
			{
             	// The field must hold a boxed DateTime.
             	return (DateTime)(_c1DataRow.GetFieldValueNotNull(7));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsReading_Date_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetReading_Date_FromNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameReading_Date_From
		{
			get
			{
				// The column name has spaces, so it differs from the property name
				// Reading_Date_From.
				return "Reading Date From";
			}
		}
		
		public DateTime Reading_Date_To
		{
			get
			{
             	return (DateTime)(_c1DataRow.GetFieldValueNotNull(8));
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}
		
		public bool IsReading_Date_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetReading_Date_ToNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameReading_Date_To
		{
			get
			{
				// Same spacing rule as Reading Date From.
				return "Reading Date To";
			}
		}
		
		public decimal ReadingValue
		{
			get
			{
             	// This unboxes a decimal. A value stored as double or float throws rather than
             	// converting.
             	return (decimal)(_c1DataRow.GetFieldValueNotNull(9));
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}
		
		public bool IsReadingValueNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetReadingValueNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameReadingValue
		{
			get
			{
				return "ReadingValue";
			}
		}
		
		public int ReadingTypeKey
		{
			get
			{
             	// This is the last column, at ordinal 10. It is an int key that follows the
             	// decimal ReadingValue.
             	return (int)(_c1DataRow.GetFieldValueNotNull(10));
			}
			set
			{
				_c1DataRow.SetFieldValue(10, value);
			}
		}
		
		public bool IsReadingTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetReadingTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameReadingTypeKey
		{
			get
			{
				return "ReadingTypeKey";
			}
		}
		
	#region Parent Row accessor methods
		/// Relation name: Research_Ath_info - Research_data_Readings
		public Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// The relation string must equal
			// RelationNameResearch_Ath_info___Research_data_Readings in Research_Ath_infoRow. The
			// method returns null when no parent is found.
			C1DataRow row = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_Readings");
			return row == null ? null : new Research_Ath_infoRow(row);
		}
		
	#endregion
	}
}
