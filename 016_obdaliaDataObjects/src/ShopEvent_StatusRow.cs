using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed view over one row of the ShopEvent_Status rowset, holding a status key and its
	/// description.
	/// </summary>
	public class ShopEvent_StatusRow
	{
		private C1DataRow _c1DataRow;
		
		internal ShopEvent_StatusRow(C1DataRow c1DataRow){
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row or for a row that does not belong to ShopEvent_Status.
		/// </summary>
		public static ShopEvent_StatusRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)  ||  (! c1DataRow.CheckFullRowsetName("", "ShopEvent_Status")))? null: new ShopEvent_StatusRow(c1DataRow));
		}

		/// <summary>
		/// Underlying C1DataRow
		/// </summary>
		public C1DataRow Row{
			get{ return _c1DataRow; }
		}		

		/// <summary>
		/// Name of the table "ShopEvent_Status"
		/// </summary>
		public static string TableName{
			get{ return "ShopEvent_Status"; }
		}


		public int EvenStatusKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set{ _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsEvenStatusKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetEvenStatusKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns name of the column EvenStatusKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameEvenStatusKey{
			// The column really is spelled "EvenStatusKey", so lookups by name must use this exact
			// spelling.
			get{ return "EvenStatusKey"; }
		}
		
		
		public string EventStatusDesc{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set{ _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsEventStatusDescNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetEventStatusDescNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns name of the column EventStatusDesc in underlying C1DataRow.
		/// </summary>
		public static string FieldNameEventStatusDesc{
			get{ return "EventStatusDesc"; }
		}
		
		
	}
}
