using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed view over one row of the ShopList_EventStatus rowset. It pairs a shopping list with an
	/// event's date, vendor, shop and status text.
	/// </summary>
	public class ShopList_EventStatusRow
	{
		private C1DataRow _c1DataRow;
		
		internal ShopList_EventStatusRow(C1DataRow c1DataRow){
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row or for a row from a different rowset.
		/// </summary>
		public static ShopList_EventStatusRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)  ||  (! c1DataRow.CheckFullRowsetName("", "ShopList_EventStatus")))? null: new ShopList_EventStatusRow(c1DataRow));
		}

		/// <summary>
		/// Underlying C1DataRow
		/// </summary>
		public C1DataRow Row{
			get{ return _c1DataRow; }
		}		

		/// <summary>
		/// Name of the table "ShopList_EventStatus"
		/// </summary>
		public static string TableName{
			get{ return "ShopList_EventStatus"; }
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
		
		
		public int ShoppingEventKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set{ _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsShoppingEventKeyNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetShoppingEventKeyNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns name of the column ShoppingEventKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShoppingEventKey{
			get{ return "ShoppingEventKey"; }
		}
		
		
		public DateTime ShoppingDate{
			// The field is unboxed straight to DateTime, so the stored value must be a DateTime.
			// Check IsShoppingDateNull before reading, because DateTime cannot hold a null.
			get{ return (DateTime)_c1DataRow.GetFieldValueNotNull(2); }
			set{ _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsShoppingDateNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetShoppingDateNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns name of the column ShoppingDate in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShoppingDate{
			get{ return "ShoppingDate"; }
		}
		
		
		public string VendorName{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set{ _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsVendorNameNull(){
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetVendorNameNull(){
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns name of the column VendorName in underlying C1DataRow.
		/// </summary>
		public static string FieldNameVendorName{
			get{ return "VendorName"; }
		}
		
		
		public string VendorShopName{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set{ _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsVendorShopNameNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetVendorShopNameNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns name of the column VendorShopName in underlying C1DataRow.
		/// </summary>
		public static string FieldNameVendorShopName{
			get{ return "VendorShopName"; }
		}
		
		
		/// <summary>
		/// The status here is free text, not a key into ShopEvent_Status.
		/// </summary>
		public string EventStatus{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set{ _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsEventStatusNull(){
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetEventStatusNull(){
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns name of the column EventStatus in underlying C1DataRow.
		/// </summary>
		public static string FieldNameEventStatus{
			get{ return "EventStatus"; }
		}
		

		public ShoppingListsRow GetShoppingListsRow(){
			// Returns null when the row has no parent in the "ShoppingLists -
			// ShopList_EventStatus" relation.
			C1DataRow parentRow = _c1DataRow.GetParentRow("ShoppingLists - ShopList_EventStatus");
			return ((parentRow == null)? null: new ShoppingListsRow(parentRow));
		}
		
		
	}
}
