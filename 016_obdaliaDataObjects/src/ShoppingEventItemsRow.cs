using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed DataRow class for the 'ShoppingEventItems' DataTable.
	/// </summary>
	public class ShoppingEventItemsRow
	{
		#region Standard Code

		/// <summary> The C1DataRow for this typed row instance.</summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary> CTor</summary>
		/// <param name="row">Underlying C1DataRow</param>
		internal ShoppingEventItemsRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		
		/// <summary>Returns a type-checked typed row instance for a given C1DataRow. Note: row must exist, i.e., return value of obtain method won't be null.</summary>
		/// <param name="row">Row to investigate / block</param>
		/// <returns>A type-checked typed row or null</returns>
		public static ShoppingEventItemsRow Obj(C1.Data.C1DataRow row)
		{ 
			// This returns null instead of throwing when the row is null or the rowset name is not
			// 'ShoppingEventItems'. Every accessor relies on the fixed ordinals 0 through 7.
			// UnitPrice is Decimal and BoughtQty is Single, so a line total such as 2.50m * 3f
			// needs BoughtQty converted to decimal first, which gives 7.50. StorageLocationKey and
			// ShoppingListVendorKey link to parents through relation names that must match the
			// schema exactly. GetShopEvent_ItemListInfoRows always returns an array, which is
			// empty when there are no children, and builds new wrappers on each call. Each parent
			// getter returns null when its relation finds no row. SellByDate and Notes are often
			// empty in practice, so IsSellByDateNull and IsNotesNull should be checked before
			// their getters, which would otherwise cast a null value.
			if(row == null || !row.CheckFullRowsetName("", "ShoppingEventItems"))
				return null;
			else
				return new ShoppingEventItemsRow(row);
		}

		/// <summary>Gets the underlying C1DataRow.</summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		/// <summary>Returns the name of the DataTable related to the typed DataRow class.</summary>
		public static string TableName { get { return "ShoppingEventItems"; } }

		#endregion

		#region Class Property Declarations

		/// <summary>Gets / sets the value of the 'ShoppingEventItemKey' field.</summary>
		public System.Int32 ShoppingEventItemKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(0)); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>Returns true if the 'ShoppingEventItemKey' field is null.</summary>
		public bool IsShoppingEventItemKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		/// <summary> Sets the value of the 'ShoppingEventItemKey' field to null.</summary>
		public void SetShoppingEventItemKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		/// <summary> Fieldname of the 'ShoppingEventItemKey' field.</summary>
		public static string FieldNameShoppingEventItemKey { get { return "ShoppingEventItemKey"; } }
		
		/// <summary>Gets / sets the value of the 'ShoppingEventKey' field.</summary>
		public System.Int32 ShoppingEventKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(1)); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>Returns true if the 'ShoppingEventKey' field is null.</summary>
		public bool IsShoppingEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		/// <summary> Sets the value of the 'ShoppingEventKey' field to null.</summary>
		public void SetShoppingEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary> Fieldname of the 'ShoppingEventKey' field.</summary>
		public static string FieldNameShoppingEventKey { get { return "ShoppingEventKey"; } }
		
		/// <summary>Gets / sets the value of the 'UnitPrice' field.</summary>
		public System.Decimal UnitPrice { get { return ((System.Decimal)_c1DataRow.GetFieldValueNotNull(2)); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>Returns true if the 'UnitPrice' field is null.</summary>
		public bool IsUnitPriceNull() { return _c1DataRow.IsFieldValueNull(2); }
		/// <summary> Sets the value of the 'UnitPrice' field to null.</summary>
		public void SetUnitPriceNull() { _c1DataRow.SetFieldValueNull(2); }
		/// <summary> Fieldname of the 'UnitPrice' field.</summary>
		public static string FieldNameUnitPrice { get { return "UnitPrice"; } }
		
		/// <summary>Gets / sets the value of the 'SellByDate' field.</summary>
		public System.DateTime SellByDate { get { return ((System.DateTime)_c1DataRow.GetFieldValueNotNull(3)); } set { _c1DataRow.SetFieldValue(3, value); } }
		/// <summary>Returns true if the 'SellByDate' field is null.</summary>
		public bool IsSellByDateNull() { return _c1DataRow.IsFieldValueNull(3); }
		/// <summary> Sets the value of the 'SellByDate' field to null.</summary>
		public void SetSellByDateNull() { _c1DataRow.SetFieldValueNull(3); }
		/// <summary> Fieldname of the 'SellByDate' field.</summary>
		public static string FieldNameSellByDate { get { return "SellByDate"; } }
		
		/// <summary>Gets / sets the value of the 'BoughtQty' field.</summary>
		public System.Single BoughtQty { get { return ((System.Single)_c1DataRow.GetFieldValueNotNull(4)); } set { _c1DataRow.SetFieldValue(4, value); } }
		/// <summary>Returns true if the 'BoughtQty' field is null.</summary>
		public bool IsBoughtQtyNull() { return _c1DataRow.IsFieldValueNull(4); }
		/// <summary> Sets the value of the 'BoughtQty' field to null.</summary>
		public void SetBoughtQtyNull() { _c1DataRow.SetFieldValueNull(4); }
		/// <summary> Fieldname of the 'BoughtQty' field.</summary>
		public static string FieldNameBoughtQty { get { return "BoughtQty"; } }
		
		/// <summary>Gets / sets the value of the 'StorageLocationKey' field.</summary>
		public System.Int32 StorageLocationKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(5)); } set { _c1DataRow.SetFieldValue(5, value); } }
		/// <summary>Returns true if the 'StorageLocationKey' field is null.</summary>
		public bool IsStorageLocationKeyNull() { return _c1DataRow.IsFieldValueNull(5); }
		/// <summary> Sets the value of the 'StorageLocationKey' field to null.</summary>
		public void SetStorageLocationKeyNull() { _c1DataRow.SetFieldValueNull(5); }
		/// <summary> Fieldname of the 'StorageLocationKey' field.</summary>
		public static string FieldNameStorageLocationKey { get { return "StorageLocationKey"; } }
		
		/// <summary>Gets / sets the value of the 'Notes' field.</summary>
		public System.String Notes { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(6)); } set { _c1DataRow.SetFieldValue(6, value); } }
		/// <summary>Returns true if the 'Notes' field is null.</summary>
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(6); }
		/// <summary> Sets the value of the 'Notes' field to null.</summary>
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(6); }
		/// <summary> Fieldname of the 'Notes' field.</summary>
		public static string FieldNameNotes { get { return "Notes"; } }
		
		/// <summary>Gets / sets the value of the 'ShoppingListVendorKey' field.</summary>
		public System.Int32 ShoppingListVendorKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(7)); } set { _c1DataRow.SetFieldValue(7, value); } }
		/// <summary>Returns true if the 'ShoppingListVendorKey' field is null.</summary>
		public bool IsShoppingListVendorKeyNull() { return _c1DataRow.IsFieldValueNull(7); }
		/// <summary> Sets the value of the 'ShoppingListVendorKey' field to null.</summary>
		public void SetShoppingListVendorKeyNull() { _c1DataRow.SetFieldValueNull(7); }
		/// <summary> Fieldname of the 'ShoppingListVendorKey' field.</summary>
		public static string FieldNameShoppingListVendorKey { get { return "ShoppingListVendorKey"; } }
		#endregion

		#region Class Relation Property Declarations
		/// <summary>Returns the related 'ShopEvent_ItemListInfo' rows.</summary>
		public ShopEvent_ItemListInfoRow[] GetShopEvent_ItemListInfoRows() { C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("ShoppingEventItems - ShopEvent_ItemListInfo"); int n = rows.Length; ShopEvent_ItemListInfoRow[] res = new ShopEvent_ItemListInfoRow[n]; for(int i = 0; i < n; i++) res[i] = new ShopEvent_ItemListInfoRow(rows[i]); return res; }
		/// <summary>Returns the name of the underlying relation.</summary>
		public static string RelationNameShoppingEventItems___ShopEvent_ItemListInfo { get { return "ShoppingEventItems - ShopEvent_ItemListInfo"; } }
		/// <summary>Returns the related 'ShoppingEvents' row.</summary>
		public ShoppingEventsRow GetShoppingEventsRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ShoppingEvents - ShoppingEventItems"); return row!=null?new ShoppingEventsRow(row):null; }

		/// <summary>Returns the related 'ShoppingListVendors' row.</summary>
		public ShoppingListVendorsRow GetShoppingListVendorsRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ShoppingListVendors - ShoppingEventItems"); return row!=null?new ShoppingListVendorsRow(row):null; }

		/// <summary>Returns the related 'StorageLocations' row.</summary>
		public StorageLocationsRow GetStorageLocationsRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("StorageLocations - ShoppingEventItems"); return row!=null?new StorageLocationsRow(row):null; }

		#endregion
	}
}
