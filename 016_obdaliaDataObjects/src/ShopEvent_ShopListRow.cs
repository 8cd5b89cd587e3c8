using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed view over one row of the ShopEvent_ShopList rowset, which is a child of
	/// ShopEvent_Shop.
	/// </summary>
	public class ShopEvent_ShopListRow
	{
		private C1DataRow _c1DataRow;
		
		internal ShopEvent_ShopListRow(C1DataRow c1DataRow){
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row or for a row from a different rowset.
		/// </summary>
		public static ShopEvent_ShopListRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)  ||  (! c1DataRow.CheckFullRowsetName("", "ShopEvent_ShopList")))? null: new ShopEvent_ShopListRow(c1DataRow));
		}

		/// <summary>
		/// Underlying C1DataRow
		/// </summary>
		public C1DataRow Row{
			get{ return _c1DataRow; }
		}		

		/// <summary>
		/// Name of the table "ShopEvent_ShopList"
		/// </summary>
		public static string TableName{
			get{ return "ShopEvent_ShopList"; }
		}


		public int ShoppingListKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set{ _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsShoppingListKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingListKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns name of the column ShoppingListKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShoppingListKey{
			get{ return "ShoppingListKey"; }
		}
		
		
		public int VendorShopKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set{ _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsVendorShopKeyNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetVendorShopKeyNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns name of the column VendorShopKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameVendorShopKey{
			get{ return "VendorShopKey"; }
		}
		
		
		public string ListName{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set{ _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsListNameNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetListNameNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns name of the column ListName in underlying C1DataRow.
		/// </summary>
		public static string FieldNameListName{
			get{ return "ListName"; }
		}
		


		public ShopEvent_ShopRow GetShopEvent_ShopRow(){
			// Uses the same relation name as ShopEvent_ShopRow.GetShopEvent_ShopListRows. Renaming
			// it in one place alone breaks navigation in that direction.
			C1DataRow parentRow = _c1DataRow.GetParentRow("ShopEvent_Shop - ShopEvent_ShopList");
			return ((parentRow == null)? null: new ShopEvent_ShopRow(parentRow));
		}
		
		
	}
}
