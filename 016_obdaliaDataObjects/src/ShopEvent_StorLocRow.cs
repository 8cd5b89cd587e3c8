using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed view over one row of the ShopEvent_StorLoc rowset, holding a storage location key and
	/// its description.
	/// </summary>
	public class ShopEvent_StorLocRow
	{
		private C1DataRow _c1DataRow;
		
		internal ShopEvent_StorLocRow(C1DataRow c1DataRow){
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row or for a row that does not belong to ShopEvent_StorLoc.
		/// </summary>
		public static ShopEvent_StorLocRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)  ||  (! c1DataRow.CheckFullRowsetName("", "ShopEvent_StorLoc")))? null: new ShopEvent_StorLocRow(c1DataRow));
		}

		/// <summary>
		/// Underlying C1DataRow
		/// </summary>
		public C1DataRow Row{
			get{ return _c1DataRow; }
		}		

		/// <summary>
		/// Name of the table "ShopEvent_StorLoc"
		/// </summary>
		public static string TableName{
			get{ return "ShopEvent_StorLoc"; }
		}


		public int StorageLocationKey{
			// Call IsStorageLocationKeyNull first, because a null key cannot be returned as an
			// int.
			get{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set{ _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsStorageLocationKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetStorageLocationKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns name of the column StorageLocationKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameStorageLocationKey{
			get{ return "StorageLocationKey"; }
		}
		
		
		public string StorageLocationDesc{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set{ _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsStorageLocationDescNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetStorageLocationDescNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns name of the column StorageLocationDesc in underlying C1DataRow.
		/// </summary>
		public static string FieldNameStorageLocationDesc{
			get{ return "StorageLocationDesc"; }
		}
		
		
	}
}
