/*
 * Wraps one C1DataRow from the SportConfig_group rowset, exposing its two columns, an int key at
 * position 0 and a string description at position 1, as typed properties. Obj checks the rowset
 * name before wrapping, and every set writes straight to the wrapped row.
 */
namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong named DataRow class.
	///</summary>
	public class SportConfig_groupRow
	{
		private C1.Data.C1DataRow _dataRow;
		
		internal SportConfig_groupRow( C1.Data.C1DataRow dr )
		{
			this._dataRow = dr;
		}
		
		public static SportConfig_groupRow Obj( C1.Data.C1DataRow dr )
		{
			// Returns null for a null row or for a row from any rowset other than
			// SportConfig_group.
			return dr == null || !dr.CheckFullRowsetName("", "SportConfig_group") ? null : new SportConfig_groupRow( dr );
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
				return "SportConfig_group";
			}
		}
		
		public int SportTrainingGroupKey
		{
			get
			{
				// Reads by position 0; the cast throws InvalidCastException unless the stored
				// value is a boxed int.
				return (int)_dataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_dataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsSportTrainingGroupKeyNull()
		{
			return _dataRow.IsFieldValueNull(0);
		}
		
		public void SetSportTrainingGroupKeyNull()
		{
			_dataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameSportTrainingGroupKey
		{
			get
			{
				return "SportTrainingGroupKey";
			}
		}
		
		public string TrainingGroupDesc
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
		
		public bool IsTrainingGroupDescNull()
		{
			return _dataRow.IsFieldValueNull(1);
		}
		
		public void SetTrainingGroupDescNull()
		{
			_dataRow.SetFieldValueNull(1);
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
