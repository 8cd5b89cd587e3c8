/*
 * Typed wrapper over one Nutr_dfltStorageLoc row of ds_nutrients with StorageLocationKey at
 * ordinal 0 and StorageLocationDesc at ordinal 1. Each column has a getter, a setter, a null test,
 * a null setter and a name constant. Obj returns null for a null row or one failing
 * CheckFullRowsetName, and otherwise a wrapper. All reads and writes go to the wrapped C1DataRow.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_dfltStorageLocRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_dfltStorageLocRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		public static Nutr_dfltStorageLocRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_dfltStorageLoc") ? new Nutr_dfltStorageLocRow(c1Row) : null;
		}
		
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		
		public static string TableViewName
		{
			get
			{
				return "Nutr_dfltStorageLoc";
			}
		}
		
		/// <summary>
		/// Unboxing cast to int, so the value must be a boxed int. A null column is detected only
		/// through IsStorageLocationKeyNull.
		/// </summary>
		public int StorageLocationKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsStorageLocationKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetStorageLocationKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameStorageLocationKey
		{
			get
			{
				return "StorageLocationKey";
			}
		}
		
		public string StorageLocationDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsStorageLocationDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetStorageLocationDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameStorageLocationDesc
		{
			get
			{
				return "StorageLocationDesc";
			}
		}
	}
}

#pragma warning restore 1591
