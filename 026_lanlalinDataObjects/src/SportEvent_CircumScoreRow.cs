/*
 * Wraps one C1DataRow from the SportEvent_CircumScore rowset and exposes its ten columns by
 * position as typed properties: four int keys, four strings and two floats. Obj checks the rowset
 * name before wrapping. GetSportEventCircumstancesRow follows a named relation up to the parent
 * row, and the class keeps no state beyond the row reference.
 */
namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong named DataRow class.
	///</summary>
	public class SportEvent_CircumScoreRow
	{
		private C1.Data.C1DataRow _dataRow;
		
		internal SportEvent_CircumScoreRow( C1.Data.C1DataRow dr )
		{
			this._dataRow = dr;
		}
		
		public static SportEvent_CircumScoreRow Obj( C1.Data.C1DataRow dr )
		{
			// Null for a null row or a name mismatch, otherwise a new wrapper; two calls on the
			// same row give two wrappers over one row.
			return dr == null || !dr.CheckFullRowsetName("", "SportEvent_CircumScore") ? null : new SportEvent_CircumScoreRow( dr );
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
				return "SportEvent_CircumScore";
			}
		}
		
		public int SportEventCircumstanceKey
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
		
		public bool IsSportEventCircumstanceKeyNull()
		{
			return _dataRow.IsFieldValueNull(0);
		}
		
		public void SetSportEventCircumstanceKeyNull()
		{
			_dataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameSportEventCircumstanceKey
		{
			get
			{
				return "SportEventCircumstanceKey";
			}
		}
		
		public int CircumstanceScoreKey
		{
			get
			{
				return (int)_dataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_dataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsCircumstanceScoreKeyNull()
		{
			return _dataRow.IsFieldValueNull(1);
		}
		
		public void SetCircumstanceScoreKeyNull()
		{
			_dataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameCircumstanceScoreKey
		{
			get
			{
				return "CircumstanceScoreKey";
			}
		}
		
		/// <summary>
		/// This CircumstanceKey sits at position 2 here but at position 0 in SportEvent_CircumRow,
		/// so indexes cannot be copied between row classes.
		/// </summary>
		public int CircumstanceKey
		{
			get
			{
				return (int)_dataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_dataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsCircumstanceKeyNull()
		{
			return _dataRow.IsFieldValueNull(2);
		}
		
		public void SetCircumstanceKeyNull()
		{
			_dataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameCircumstanceKey
		{
			get
			{
				return "CircumstanceKey";
			}
		}
		
		public int ScoreKey
		{
			get
			{
				return (int)_dataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_dataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsScoreKeyNull()
		{
			return _dataRow.IsFieldValueNull(3);
		}
		
		public void SetScoreKeyNull()
		{
			_dataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameScoreKey
		{
			get
			{
				return "ScoreKey";
			}
		}
		
		public string CircumstanceScoreDesc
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
		
		public bool IsCircumstanceScoreDescNull()
		{
			return _dataRow.IsFieldValueNull(4);
		}
		
		public void SetCircumstanceScoreDescNull()
		{
			_dataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameCircumstanceScoreDesc
		{
			get
			{
				return "CircumstanceScoreDesc";
			}
		}
		
		public string CircumstanceDesc
		{
			get
			{
				return (string)_dataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_dataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsCircumstanceDescNull()
		{
			return _dataRow.IsFieldValueNull(5);
		}
		
		public void SetCircumstanceDescNull()
		{
			_dataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameCircumstanceDesc
		{
			get
			{
				return "CircumstanceDesc";
			}
		}
		
		public string ScoreDesc
		{
			get
			{
				return (string)_dataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_dataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsScoreDescNull()
		{
			return _dataRow.IsFieldValueNull(6);
		}
		
		public void SetScoreDescNull()
		{
			_dataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameScoreDesc
		{
			get
			{
				return "ScoreDesc";
			}
		}
		
		public string Circumstance_Score
		{
			get
			{
				// Circumstance_Score is typed string in this rowset, unlike the double of the same
				// name in SportEvent_CircumstanceScoreRow; the cast needs a stored string.
				return (string)_dataRow.GetFieldValueNotNull(7);
			}
			set
			{
				_dataRow.SetFieldValue(7, value);
			}
		}
		
		public bool IsCircumstance_ScoreNull()
		{
			return _dataRow.IsFieldValueNull(7);
		}
		
		public void SetCircumstance_ScoreNull()
		{
			_dataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameCircumstance_Score
		{
			get
			{
				// The column name contains a space where the property name has an underscore, so
				// name-based lookups must use this string, not the property name.
				return "Circumstance Score";
			}
		}
		
		public float RangeFrom
		{
			get
			{
				// The unboxing cast needs a boxed float exactly; a boxed double in column 8 would
				// throw InvalidCastException.
				return (float)_dataRow.GetFieldValueNotNull(8);
			}
			set
			{
				_dataRow.SetFieldValue(8, value);
			}
		}
		
		public bool IsRangeFromNull()
		{
			return _dataRow.IsFieldValueNull(8);
		}
		
		public void SetRangeFromNull()
		{
			_dataRow.SetFieldValueNull(8);
		}
		
		public static string FieldNameRangeFrom
		{
			get
			{
				return "RangeFrom";
			}
		}
		
		/// <summary>
		/// RangeTo uses column 9; like RangeFrom it is read as stored, with no check here that it
		/// is not below RangeFrom.
		/// </summary>
		public float RangeTo
		{
			get
			{
				return (float)_dataRow.GetFieldValueNotNull(9);
			}
			set
			{
				_dataRow.SetFieldValue(9, value);
			}
		}
		
		public bool IsRangeToNull()
		{
			return _dataRow.IsFieldValueNull(9);
		}
		
		public void SetRangeToNull()
		{
			_dataRow.SetFieldValueNull(9);
		}
		
		public static string FieldNameRangeTo
		{
			get
			{
				return "RangeTo";
			}
		}
		public SportEventCircumstancesRow GetSportEventCircumstancesRow()
		{
			// Returns null when the relation finds no parent, rather than wrapping a null row.
			C1.Data.C1DataRow row = this._dataRow.GetParentRow( "SportEventCircumstances - SportEvent_CircumScore" );
			return row!=null? new SportEventCircumstancesRow( row ): null;
		}
	}
}
