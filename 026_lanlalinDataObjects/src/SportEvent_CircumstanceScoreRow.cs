/*
 * Wraps one C1DataRow from the SportEvent_CircumstanceScore rowset, exposing an athlete key, a
 * name, an event date and a score by position as typed properties. Obj checks the rowset name
 * before wrapping, and each set writes straight to the wrapped row.
 */
namespace lanlalin.DataObjects
{

	using System;


	/// <summary>
	///Represents strong named DataRow class.
	///</summary>
	public class SportEvent_CircumstanceScoreRow
	{
		private C1.Data.C1DataRow _dataRow;
		
		internal SportEvent_CircumstanceScoreRow( C1.Data.C1DataRow dr )
		{
			this._dataRow = dr;
		}
		
		public static SportEvent_CircumstanceScoreRow Obj( C1.Data.C1DataRow dr )
		{
			// A non-null result means dr was present and belonged to the
			// SportEvent_CircumstanceScore rowset.
			return dr == null || !dr.CheckFullRowsetName("", "SportEvent_CircumstanceScore") ? null : new SportEvent_CircumstanceScoreRow( dr );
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
				return "SportEvent_CircumstanceScore";
			}
		}
		
		public int AthleteKey
		{
			get
			{
				return (int)_dataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_dataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsAthleteKeyNull()
		{
			return _dataRow.IsFieldValueNull(0);
		}
		
		public void SetAthleteKeyNull()
		{
			_dataRow.SetFieldValueNull(0);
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
		
		public double Circumstance_Score
		{
			get
			{
				// Here the score is a double at position 3, while SportEvent_CircumScoreRow reads
				// a string of the same name, so the stored value must be a boxed double for this
				// cast.
				return (double)_dataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_dataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsCircumstance_ScoreNull()
		{
			return _dataRow.IsFieldValueNull(3);
		}
		
		public void SetCircumstance_ScoreNull()
		{
			_dataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameCircumstance_Score
		{
			get
			{
				// The column name has a space where the property has an underscore.
				return "Circumstance Score";
			}
		}
	}
}
