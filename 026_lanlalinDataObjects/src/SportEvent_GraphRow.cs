/*
 * Wraps one C1DataRow from the SportEvent_Graph rowset and exposes its sixteen columns, positions
 * 0 through 15, as typed properties, each with a null test and a null setter. Obj checks the
 * rowset name before wrapping. Time, distance and speed values are read as stored; the class
 * derives none of them from the others and keeps no state beyond the row reference.
 */
namespace lanlalin.DataObjects
{

	using System;


	/// <summary>
	///Represents strong named DataRow class.
	///</summary>
	public class SportEvent_GraphRow
	{
		private C1.Data.C1DataRow _dataRow;
		
		internal SportEvent_GraphRow( C1.Data.C1DataRow dr )
		{
			this._dataRow = dr;
		}
		
		public static SportEvent_GraphRow Obj( C1.Data.C1DataRow dr )
		{
			// Returns null for a null row or a row from any rowset other than SportEvent_Graph.
			return dr == null || !dr.CheckFullRowsetName("", "SportEvent_Graph") ? null : new SportEvent_GraphRow( dr );
		}
		
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _dataRow;
			}
		}
		
		public static string TableName
		{
			get
			{
				return "SportEvent_Graph";
			}
		}
		
		public int SportEventResultKey
		{
			get
			{
				// Position 0; every index below must follow the rowset's column order, since the
				// getters never look columns up by name.
				return (int)_dataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_dataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsSportEventResultKeyNull()
		{
			return _dataRow.IsFieldValueNull(0);
		}
		
		public void SetSportEventResultKeyNull()
		{
			_dataRow.SetFieldValueNull(0);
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
				return (string)_dataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_dataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsAthleteNameNull()
		{
			return _dataRow.IsFieldValueNull(1);
		}
		
		public void SetAthleteNameNull()
		{
			_dataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		
		public System.DateTime EventDate
		{
			get
			{
				return (System.DateTime)_dataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_dataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsEventDateNull()
		{
			return _dataRow.IsFieldValueNull(2);
		}
		
		public void SetEventDateNull()
		{
			_dataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameEventDate
		{
			get
			{
				return "EventDate";
			}
		}
		
		public string SportDesc
		{
			get
			{
				return (string)_dataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_dataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsSportDescNull()
		{
			return _dataRow.IsFieldValueNull(3);
		}
		
		public void SetSportDescNull()
		{
			_dataRow.SetFieldValueNull(3);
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
				return (string)_dataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_dataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsTrainingUnitNameNull()
		{
			return _dataRow.IsFieldValueNull(4);
		}
		
		public void SetTrainingUnitNameNull()
		{
			_dataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameTrainingUnitName
		{
			get
			{
				return "TrainingUnitName";
			}
		}
		
		public int Hrs
		{
			get
			{
				// Hrs, Minut and Sec are separate int columns at positions 5, 6 and 8; nothing
				// here combines them into one duration.
				return (int)_dataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_dataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsHrsNull()
		{
			return _dataRow.IsFieldValueNull(5);
		}
		
		public void SetHrsNull()
		{
			_dataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameHrs
		{
			get
			{
				return "Hrs";
			}
		}
		
		public int Minut
		{
			get
			{
				return (int)_dataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_dataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsMinutNull()
		{
			return _dataRow.IsFieldValueNull(6);
		}
		
		public void SetMinutNull()
		{
			_dataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameMinut
		{
			get
			{
				return "Minut";
			}
		}
		
		public int Distance
		{
			get
			{
				return (int)_dataRow.GetFieldValueNotNull(7);
			}
			set
			{
				_dataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsDistanceNull()
		{
			return _dataRow.IsFieldValueNull(7);
		}
		
		public void SetDistanceNull()
		{
			_dataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameDistance
		{
			get
			{
				return "Distance";
			}
		}
		
		public int Sec
		{
			get
			{
				// Sec is at position 8, after Distance at 7, so the time parts are not adjacent
				// columns.
				return (int)_dataRow.GetFieldValueNotNull(8);
			}
			set
			{
				_dataRow.SetFieldValue(8, value);
			}
		}
		
		public bool IsSecNull()
		{
			return _dataRow.IsFieldValueNull(8);
		}
		
		public void SetSecNull()
		{
			_dataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameSec
		{
			get
			{
				return "Sec";
			}
		}
		
		public string UOMDesc
		{
			get
			{
				return (string)_dataRow.GetFieldValueNotNull(9);
			}
			set
			{
				_dataRow.SetFieldValue(9, value);
			}
		}
		
		public bool IsUOMDescNull()
		{
			return _dataRow.IsFieldValueNull(9);
		}
		
		public void SetUOMDescNull()
		{
			_dataRow.SetFieldValueNull(9);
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
				return (int)_dataRow.GetFieldValueNotNull(10);
			}
			set
			{
				_dataRow.SetFieldValue(10, value);
			}
		}
		
		public bool IsPlacementNull()
		{
			return _dataRow.IsFieldValueNull(10);
		}
		
		public void SetPlacementNull()
		{
			_dataRow.SetFieldValueNull(10);
		}
		
		public static string FieldNamePlacement
		{
			get
			{
				return "Placement";
			}
		}
		
		public double Speed_per_second
		{
			get
			{
				// Read as a stored double at position 11; this class does not work it out from
				// Distance or the time columns.
				return (double)_dataRow.GetFieldValueNotNull(11);
			}
			set
			{
				_dataRow.SetFieldValue(11, value);
			}
		}
		
		public bool IsSpeed_per_secondNull()
		{
			return _dataRow.IsFieldValueNull(11);
		}
		
		public void SetSpeed_per_secondNull()
		{
			_dataRow.SetFieldValueNull(11);
		}
		
		public static string FieldNameSpeed_per_second
		{
			get
			{
				// The column name uses spaces where the property name uses underscores, as do the
				// other speed columns and Total Time Sec.
				return "Speed per second";
			}
		}
		
		public double Speed_per_minute
		{
			get
			{
				return (double)_dataRow.GetFieldValueNotNull(12);
			}
			set
			{
				_dataRow.SetFieldValue(12, value);
			}
		}
		
		public bool IsSpeed_per_minuteNull()
		{
			return _dataRow.IsFieldValueNull(12);
		}
		
		public void SetSpeed_per_minuteNull()
		{
			_dataRow.SetFieldValueNull(12);
		}
		
		public static string FieldNameSpeed_per_minute
		{
			get
			{
				return "Speed per minute";
			}
		}
		
		public double Speed_per_hour
		{
			get
			{
				return (double)_dataRow.GetFieldValueNotNull(13);
			}
			set
			{
				_dataRow.SetFieldValue(13, value);
			}
		}
		
		public bool IsSpeed_per_hourNull()
		{
			return _dataRow.IsFieldValueNull(13);
		}
		
		public void SetSpeed_per_hourNull()
		{
			_dataRow.SetFieldValueNull(13);
		}
		
		public static string FieldNameSpeed_per_hour
		{
			get
			{
				return "Speed per hour";
			}
		}
		
		public float Total_Time_Sec
		{
			get
			{
				// Unlike the speed columns this one is a float, so the cast needs a boxed float; a
				// double here would throw InvalidCastException.
				return (float)_dataRow.GetFieldValueNotNull(14);
			}
			set
			{
				_dataRow.SetFieldValue(14, value);
			}
		}
		
		public bool IsTotal_Time_SecNull()
		{
			return _dataRow.IsFieldValueNull(14);
		}
		
		public void SetTotal_Time_SecNull()
		{
			_dataRow.SetFieldValueNull(14);
		}
		
		public static string FieldNameTotal_Time_Sec
		{
			get
			{
				return "Total Time Sec";
			}
		}
		
		public string TrainingGroupDesc
		{
			get
			{
				// Position 15 is the last column this wrapper reads.
				return (string)_dataRow.GetFieldValueNotNull(15);
			}
			set
			{
				_dataRow.SetFieldValue(15, value);
			}
		}
		
		public bool IsTrainingGroupDescNull()
		{
			return _dataRow.IsFieldValueNull(15);
		}
		
		public void SetTrainingGroupDescNull()
		{
			_dataRow.SetFieldValueNull(15);
		}
		
		public static string FieldNameTrainingGroupDesc
		{
			get
			{
				return "TrainingGroupDesc";
			}
		}
	}
}
