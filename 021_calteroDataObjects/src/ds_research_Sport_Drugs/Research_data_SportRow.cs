/*
 * Gives typed access to one row of the Research_data_Sport table view in ds_research_Sport_Drugs.
 * Obj validates the rowset and then wraps the row. Each column has a getter, a setter, an IsNull
 * test, a SetNull call and a static name, and all of them address the column by the same ordinal.
 * GetResearch_Ath_infoRow climbs the relation back to the athlete row, which is the reverse of
 * Research_Ath_infoRow.GetResearch_data_SportRows. Every accessor works on the single C1DataRow
 * held in the wrapper.
 */
using System;
using C1.Data;

namespace caltero.DataObjects.ds_research_Sport_Drugs
{
	public class Research_data_SportRow
	{
		private C1DataRow _c1DataRow;
		
		internal Research_data_SportRow(C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// This returns null when the row is null or when CheckFullRowsetName rejects the
		/// ds_research_Sport_Drugs / Research_data_Sport pair. Callers must null-check the result.
		/// </summary>
		public static Research_data_SportRow Obj(C1DataRow c1DataRow)
		{
			if ((c1DataRow != null) 
						&& c1DataRow.CheckFullRowsetName("ds_research_Sport_Drugs", "Research_data_Sport"))
			{
				return new Research_data_SportRow(c1DataRow);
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
				return "Research_data_Sport";
			}
		}
		
		/// <summary>
		/// Columns are addressed by ordinal, 0 through 12 in this class. The ordinal in each
		/// getter, setter, IsNull and SetNull must match the column's position in the table view.
		/// Nothing in the code links an ordinal to its FieldName string, so reordering columns
		/// means editing every ordinal by hand.
		/// </summary>
		public int AthleteKey
		{
			get
			{
             	// This unboxing cast needs a boxed int in the field; any other boxed numeric type
             	// throws InvalidCastException.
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
		
		/// <summary>
		/// Ordinal 1 appears in all four members for this column and must be changed together in
		/// all of them.
		/// </summary>
		public int SportEventKey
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
		
		public bool IsSportEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetSportEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSportEventKey
		{
			get
			{
				return "SportEventKey";
			}
		}
		
		public int SportEventResultKey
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
		
		public bool IsSportEventResultKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetSportEventResultKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSportEventResultKey
		{
			get
			{
				return "SportEventResultKey";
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
		
		public string SportDesc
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
		
		public bool IsSportDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetSportDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameSportDesc
		{
			get
			{
				return "SportDesc";
			}
		}
		
		public string TrainingUnitName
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
		
		public bool IsTrainingUnitNameNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetTrainingUnitNameNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameTrainingUnitName
		{
			get
			{
				return "TrainingUnitName";
			}
		}
		
		public int Distance
		{
			get
			{
             	return (int)(_c1DataRow.GetFieldValueNotNull(6));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsDistanceNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetDistanceNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameDistance
		{
			get
			{
				return "Distance";
			}
		}
		
		public string UOMDesc
		{
			get
			{
             	return (string)(_c1DataRow.GetFieldValueNotNull(7));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameUOMDesc
		{
			get
			{
				return "UOMDesc";
			}
		}
		
		public int Placement
		{
			get
			{
             	return (int)(_c1DataRow.GetFieldValueNotNull(8));
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}
		
		public bool IsPlacementNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		
		public void SetPlacementNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNamePlacement
		{
			get
			{
				return "Placement";
			}
		}
		
		public float Speed_per_second
		{
			get
			{
             	// The value must be a boxed float. A boxed double, as a float column often comes
             	// back, cannot be unboxed straight to float and throws.
             	return (float)(_c1DataRow.GetFieldValueNotNull(9));
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}
		
		public bool IsSpeed_per_secondNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		
		public void SetSpeed_per_secondNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameSpeed_per_second
		{
			get
			{
				// The column name contains spaces while the property uses underscores, so
				// name-based lookups must use this string and not the property name.
				return "Speed per second";
			}
		}
		
		public float Total_Time_Sec
		{
			get
			{
             	return (float)(_c1DataRow.GetFieldValueNotNull(10));
			}
			set
			{
				_c1DataRow.SetFieldValue(10, value);
			}
		}
		
		public bool IsTotal_Time_SecNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}
		
		public void SetTotal_Time_SecNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameTotal_Time_Sec
		{
			get
			{
				// This name also differs from the property name: it has spaces and no underscores.
				return "Total Time Sec";
			}
		}
		
		public DateTime Date_From
		{
			get
			{
             	// This unboxes a DateTime. The column must hold a DateTime, not a string or a
             	// DateTimeOffset.
             	return (DateTime)(_c1DataRow.GetFieldValueNotNull(11));
			}
			set
			{
				_c1DataRow.SetFieldValue(11, value);
			}
		}
		
		public bool IsDate_FromNull()
		{
			return _c1DataRow.IsFieldValueNull(11);
		}
		
		public void SetDate_FromNull()
		{
			_c1DataRow.SetFieldValueNull(11);
		}

		public static string FieldNameDate_From
		{
			get
			{
				// Date_From and Date_To share this spacing pattern in their column names.
				return "Date From";
			}
		}
		
		public DateTime Date_To
		{
			get
			{
             	// Ordinal 12 is the last column of this view. Adding a column after it means a new
             	// ordinal 13 here and in the view.
             	return (DateTime)(_c1DataRow.GetFieldValueNotNull(12));
			}
			set
			{
				_c1DataRow.SetFieldValue(12, value);
			}
		}
		
		public bool IsDate_ToNull()
		{
			return _c1DataRow.IsFieldValueNull(12);
		}
		
		public void SetDate_ToNull()
		{
			_c1DataRow.SetFieldValueNull(12);
		}

		public static string FieldNameDate_To
		{
			get
			{
				return "Date To";
			}
		}
		
	#region Parent Row accessor methods
		/// Relation name: Research_Ath_info - Research_data_Sport
		public Research_Ath_infoRow GetResearch_Ath_infoRow()
		{
			// This must be the same relation string that Research_Ath_infoRow uses for its child
			// lookup. If no parent row is found, the method returns null rather than a wrapper.
			C1DataRow row = _c1DataRow.GetParentRow("Research_Ath_info - Research_data_Sport");
			return row == null ? null : new Research_Ath_infoRow(row);
		}
		
	#endregion
	}
}
