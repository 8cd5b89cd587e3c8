using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed view over one row of the ShopEvent_ItemList rowset. Every accessor reads or writes the
	/// underlying C1DataRow by column position, so the indexes here must match the rowset's column
	/// order.
	/// </summary>
	public class ShopEvent_ItemListRow
	{
		private C1DataRow _c1DataRow;
		
		/// <summary>
		/// The constructor does no rowset check; only Obj verifies the table name. Use Obj when the
		/// row's source is not known.
		/// </summary>
		internal ShopEvent_ItemListRow(C1DataRow c1DataRow){
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row or for a row from any other rowset, so callers must check
		/// the result before using it.
		/// </summary>
		public static ShopEvent_ItemListRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)  ||  (! c1DataRow.CheckFullRowsetName("", "ShopEvent_ItemList")))? null: new ShopEvent_ItemListRow(c1DataRow));
		}

		/// <summary>
		/// Underlying C1DataRow
		/// </summary>
		public C1DataRow Row{
			get{ return _c1DataRow; }
		}		

		/// <summary>
		/// Name of the table "ShopEvent_ItemList"
		/// </summary>
		public static string TableName{
			get{ return "ShopEvent_ItemList"; }
		}


		public int ShoppingListVendorKey{
			// GetFieldValueNotNull is called before the cast, so a null field never reaches the
			// cast as null. Call IsShoppingListVendorKeyNull first when the column may be empty.
			get{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set{ _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsShoppingListVendorKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingListVendorKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns name of the column ShoppingListVendorKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShoppingListVendorKey{
			get{ return "ShoppingListVendorKey"; }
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
		
		
		public int VendorShopKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set{ _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsVendorShopKeyNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetVendorShopKeyNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns name of the column VendorShopKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameVendorShopKey{
			get{ return "VendorShopKey"; }
		}
		
		
		public string Item{
			// Reading a null Item goes through GetFieldValueNotNull rather than returning a C#
			// null. Check IsItemNull before reading.
			get{ return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set{ _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsItemNull(){
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetItemNull(){
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns name of the column Item in underlying C1DataRow.
		/// </summary>
		public static string FieldNameItem{
			get{ return "Item"; }
		}
		
		
		public string Conservation{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set{ _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsConservationNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetConservationNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns name of the column Conservation in underlying C1DataRow.
		/// </summary>
		public static string FieldNameConservation{
			get{ return "Conservation"; }
		}
		
		
		public string Item_Name{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set{ _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsItem_NameNull(){
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetItem_NameNull(){
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns name of the column Item Name in underlying C1DataRow.
		/// </summary>
		public static string FieldNameItem_Name{
			// The column name contains a space, "Item Name", while the property uses an
			// underscore. Use this constant, not the property name, when looking the column up by
			// name.
			get{ return "Item Name"; }
		}
		
		
		public string Manufacturer{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(6); }
			set{ _c1DataRow.SetFieldValue(6, value); }
		}

		public bool IsManufacturerNull(){
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetManufacturerNull(){
			_c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Returns name of the column Manufacturer in underlying C1DataRow.
		/// </summary>
		public static string FieldNameManufacturer{
			get{ return "Manufacturer"; }
		}
		
		
		public string Container{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(7); }
			set{ _c1DataRow.SetFieldValue(7, value); }
		}

		public bool IsContainerNull(){
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetContainerNull(){
			_c1DataRow.SetFieldValueNull(7);
		}

		/// <summary>
		/// Returns name of the column Container in underlying C1DataRow.
		/// </summary>
		public static string FieldNameContainer{
			get{ return "Container"; }
		}
		
		
		public double ServingSize{
			// The field is cast straight to double, so the stored value must already be a boxed
			// double. A boxed float or decimal throws InvalidCastException on unboxing.
			get{ return (double)_c1DataRow.GetFieldValueNotNull(8); }
			set{ _c1DataRow.SetFieldValue(8, value); }
		}

		public bool IsServingSizeNull(){
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetServingSizeNull(){
			_c1DataRow.SetFieldValueNull(8);
		}

		/// <summary>
		/// Returns name of the column ServingSize in underlying C1DataRow.
		/// </summary>
		public static string FieldNameServingSize{
			get{ return "ServingSize"; }
		}
		
		
		public string Contents{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(9); }
			set{ _c1DataRow.SetFieldValue(9, value); }
		}

		public bool IsContentsNull(){
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetContentsNull(){
			_c1DataRow.SetFieldValueNull(9);
		}

		/// <summary>
		/// Returns name of the column Contents in underlying C1DataRow.
		/// </summary>
		public static string FieldNameContents{
			get{ return "Contents"; }
		}
		
		
		public string UOM{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(10); }
			set{ _c1DataRow.SetFieldValue(10, value); }
		}

		public bool IsUOMNull(){
			return _c1DataRow.IsFieldValueNull(10);
		}

		public void SetUOMNull(){
			_c1DataRow.SetFieldValueNull(10);
		}

		/// <summary>
		/// Returns name of the column UOM in underlying C1DataRow.
		/// </summary>
		public static string FieldNameUOM{
			get{ return "UOM"; }
		}
		
		
		public int ShoppingListItemKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(11); }
			set{ _c1DataRow.SetFieldValue(11, value); }
		}

		public bool IsShoppingListItemKeyNull(){
			return _c1DataRow.IsFieldValueNull(11);
		}

		public void SetShoppingListItemKeyNull(){
			_c1DataRow.SetFieldValueNull(11);
		}

		/// <summary>
		/// Returns name of the column ShoppingListItemKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShoppingListItemKey{
			get{ return "ShoppingListItemKey"; }
		}
		
		
		public int ShoppingListKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(12); }
			set{ _c1DataRow.SetFieldValue(12, value); }
		}

		public bool IsShoppingListKeyNull(){
			return _c1DataRow.IsFieldValueNull(12);
		}

		public void SetShoppingListKeyNull(){
			_c1DataRow.SetFieldValueNull(12);
		}

		/// <summary>
		/// Returns name of the column ShoppingListKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShoppingListKey{
			get{ return "ShoppingListKey"; }
		}
		


		public ShoppingEventsRow GetShoppingEventsRow(){
			// The relation name must match the schema's relation name exactly. Null is returned
			// when the row has no parent in that relation.
			C1DataRow parentRow = _c1DataRow.GetParentRow("ShoppingEvents - ShopEvent_ItemList");
			return ((parentRow == null)? null: new ShoppingEventsRow(parentRow));
		}
		
		
	}
}
