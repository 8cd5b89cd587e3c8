/*
 * Wraps one C1DataRow from the SportEvent_Circum rowset, exposing an int key at position 0 and a
 * string description at position 1. Obj checks the rowset name before wrapping, and each set
 * writes straight to the wrapped row.
 */
namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong named DataRow class.
	///</summary>
	public class SportEvent_CircumRow
	{
		private C1.Data.C1DataRow _dataRow;
		
		internal SportEvent_CircumRow( C1.Data.C1DataRow dr )
		{
			this._dataRow = dr;
		}
		
		public static SportEvent_CircumRow Obj( C1.Data.C1DataRow dr )
		{
			// Returns null for a null row or a row from another rowset, so callers must test the
			// result before use.
			return dr == null || !dr.CheckFullRowsetName("", "SportEvent_Circum") ? null : new SportEvent_CircumRow( dr );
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
				return "SportEvent_Circum";
			}
		}
		
		public int CircumstanceKey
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
		
		public bool IsCircumstanceKeyNull()
		{
			return _dataRow.IsFieldValueNull(0);
		}
		
		public void SetCircumstanceKeyNull()
		{
			_dataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameCircumstanceKey
		{
			get
			{
				return "CircumstanceKey";
			}
		}
		
		public string CircumstanceDesc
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
		
		public bool IsCircumstanceDescNull()
		{
			return _dataRow.IsFieldValueNull(1);
		}
		
		public void SetCircumstanceDescNull()
		{
			_dataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameCircumstanceDesc
		{
			get
			{
				return "CircumstanceDesc";
			}
		}
	}
}
