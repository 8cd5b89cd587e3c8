/*
 * Wraps one row of the "ShopEvent_Shop" rowset in a typed view. Callers get a wrapper from Obj,
 * which returns null for a null row or one from another rowset. Each typed property reads or
 * writes the underlying C1DataRow by fixed column index 0 to 4. The static name properties give
 * matching table, column and relation names as strings. The Get...Rows methods walk named
 * relations down to child rows and wrap each one. ShopEvent_ShopListRow points back to this type
 * through the same "ShopEvent_Shop - ShopEvent_ShopList" relation.
 */
using C1.Data;

namespace obdalia.DataObjects
{
	public class ShopEvent_ShopRow
	{
		private C1DataRow _c1DataRow;
		
		internal ShopEvent_ShopRow(C1DataRow c1DataRow){
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// The name passed to CheckFullRowsetName must match TableName; if a row from another
		/// rowset is passed, the result is null rather than a mismatched wrapper.
		/// </summary>
		public static ShopEvent_ShopRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)  ||  (! c1DataRow.CheckFullRowsetName("", "ShopEvent_Shop")))? null: new ShopEvent_ShopRow(c1DataRow));
		}

		/// <summary>
		/// Underlying C1DataRow
		/// </summary>
		public C1DataRow Row{
			get{ return _c1DataRow; }
		}		

		/// <summary>
		/// Name of the table "ShopEvent_Shop"
		/// </summary>
		public static string TableName{
			get{ return "ShopEvent_Shop"; }
		}


		/// <summary>
		/// The int cast assumes the stored value is an int; check IsVendorShopKeyNull first when
		/// the field can be empty.
		/// </summary>
		public int VendorShopKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set{ _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsVendorShopKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetVendorShopKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns name of the column VendorShopKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameVendorShopKey{
			get{ return "VendorShopKey"; }
		}
		
		
		public int VendorKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set{ _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsVendorKeyNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetVendorKeyNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns name of the column VendorKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameVendorKey{
			get{ return "VendorKey"; }
		}
		
		
		public string VendorName{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set{ _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsVendorNameNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetVendorNameNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns name of the column VendorName in underlying C1DataRow.
		/// </summary>
		public static string FieldNameVendorName{
			get{ return "VendorName"; }
		}
		
		
		public string VendorShopName{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set{ _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsVendorShopNameNull(){
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetVendorShopNameNull(){
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns name of the column VendorShopName in underlying C1DataRow.
		/// </summary>
		public static string FieldNameVendorShopName{
			get{ return "VendorShopName"; }
		}
		
		
		/// <summary>
		/// The property name uses an underscore, but the column is named "Shop Name" with a space,
		/// as FieldNameShop_Name returns; use that property, not the C# name, when addressing the
		/// column by name.
		/// </summary>
		public string Shop_Name{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set{ _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsShop_NameNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetShop_NameNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns name of the column Shop Name in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShop_Name{
			get{ return "Shop Name"; }
		}
		

		/// <summary>
		/// Builds a result array of the same length as the children returned, wrapping each one
		/// through the internal constructor without a rowset check, so an empty child set gives a
		/// zero-length array.
		/// </summary>
		public ShopEvent_ShopListRow[] GetShopEvent_ShopListRows(){
			C1DataRow[] childRows = _c1DataRow.GetChildRows("ShopEvent_Shop - ShopEvent_ShopList");
			int len = childRows.Length;
			ShopEvent_ShopListRow[] rows = new ShopEvent_ShopListRow[len];
			for (int i=0; i<len; i++){
				rows[i] = new ShopEvent_ShopListRow(childRows[i]);
			}
			return rows;
		}
		
		/// <summary>
		/// Returns the same literal that GetShopEvent_ShopListRows passes to GetChildRows; if the
		/// relation is renamed, both strings must change together.
		/// </summary>
		public static string RelationNameShopEvent_Shop___ShopEvent_ShopList{
			get{ return "ShopEvent_Shop - ShopEvent_ShopList"; }
		}
		
		/// <summary>
		/// Works like GetShopEvent_ShopListRows but follows the "ShopEvent_Shop - ShoppingEvents"
		/// relation and wraps each child as a ShoppingEventsRow.
		/// </summary>
		public ShoppingEventsRow[] GetShoppingEventsRows(){
			C1DataRow[] childRows = _c1DataRow.GetChildRows("ShopEvent_Shop - ShoppingEvents");
			int len = childRows.Length;
			ShoppingEventsRow[] rows = new ShoppingEventsRow[len];
			for (int i=0; i<len; i++){
				rows[i] = new ShoppingEventsRow(childRows[i]);
			}
			return rows;
		}
		
		public static string RelationNameShopEvent_Shop___ShoppingEvents{
			get{ return "ShopEvent_Shop - ShoppingEvents"; }
		}
		
	}
}
