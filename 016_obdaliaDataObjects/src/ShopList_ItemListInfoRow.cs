using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed DataRow class for the 'ShopList_ItemListInfo' DataTable.
	/// </summary>
	public class ShopList_ItemListInfoRow
	{
		#region Standard Code

		/// <summary> The C1DataRow for this typed row instance.</summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary> CTor</summary>
		/// <param name="row">Underlying C1DataRow</param>
		internal ShopList_ItemListInfoRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		
		/// <summary>Returns a type-checked typed row instance for a given C1DataRow. Note: row must exist, i.e., return value of obtain method won't be null.</summary>
		/// <param name="row">Row to investigate / block</param>
		/// <returns>A type-checked typed row or null</returns>
		public static ShopList_ItemListInfoRow Obj(C1.Data.C1DataRow row)
		{ 
			// This returns null instead of throwing when the row is null or the rowset name is not
			// 'ShopList_ItemListInfo'. The field ordinals are fixed: 0 ShoppingListItemKey, 1
			// ShoppingItemKey, 2 Item, 3 NeededQty. Ordinal 0 here is a different key from ordinal
			// 0 in the item-level wrappers, so keys must not be mixed between them. NeededQty is
			// stored as Single. GetShoppingListItemsRow gives null when no parent is found through
			// the relation 'ShoppingListItems - ShopList_ItemListInfo'.
			if(row == null || !row.CheckFullRowsetName("", "ShopList_ItemListInfo"))
				return null;
			else
				return new ShopList_ItemListInfoRow(row);
		}

		/// <summary>Gets the underlying C1DataRow.</summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		/// <summary>Returns the name of the DataTable related to the typed DataRow class.</summary>
		public static string TableName { get { return "ShopList_ItemListInfo"; } }

		#endregion

		#region Class Property Declarations

		/// <summary>Gets / sets the value of the 'ShoppingListItemKey' field.</summary>
		public System.Int32 ShoppingListItemKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(0)); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>Returns true if the 'ShoppingListItemKey' field is null.</summary>
		public bool IsShoppingListItemKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		/// <summary> Sets the value of the 'ShoppingListItemKey' field to null.</summary>
		public void SetShoppingListItemKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		/// <summary> Fieldname of the 'ShoppingListItemKey' field.</summary>
		public static string FieldNameShoppingListItemKey { get { return "ShoppingListItemKey"; } }
		
		/// <summary>Gets / sets the value of the 'ShoppingItemKey' field.</summary>
		public System.Int32 ShoppingItemKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(1)); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>Returns true if the 'ShoppingItemKey' field is null.</summary>
		public bool IsShoppingItemKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		/// <summary> Sets the value of the 'ShoppingItemKey' field to null.</summary>
		public void SetShoppingItemKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary> Fieldname of the 'ShoppingItemKey' field.</summary>
		public static string FieldNameShoppingItemKey { get { return "ShoppingItemKey"; } }
		
		/// <summary>Gets / sets the value of the 'Item' field.</summary>
		public System.String Item { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(2)); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>Returns true if the 'Item' field is null.</summary>
		public bool IsItemNull() { return _c1DataRow.IsFieldValueNull(2); }
		/// <summary> Sets the value of the 'Item' field to null.</summary>
		public void SetItemNull() { _c1DataRow.SetFieldValueNull(2); }
		/// <summary> Fieldname of the 'Item' field.</summary>
		public static string FieldNameItem { get { return "Item"; } }
		
		/// <summary>Gets / sets the value of the 'NeededQty' field.</summary>
		public System.Single NeededQty { get { return ((System.Single)_c1DataRow.GetFieldValueNotNull(3)); } set { _c1DataRow.SetFieldValue(3, value); } }
		/// <summary>Returns true if the 'NeededQty' field is null.</summary>
		public bool IsNeededQtyNull() { return _c1DataRow.IsFieldValueNull(3); }
		/// <summary> Sets the value of the 'NeededQty' field to null.</summary>
		public void SetNeededQtyNull() { _c1DataRow.SetFieldValueNull(3); }
		/// <summary> Fieldname of the 'NeededQty' field.</summary>
		public static string FieldNameNeededQty { get { return "NeededQty"; } }
		#endregion

		#region Class Relation Property Declarations
		/// <summary>Returns the related 'ShoppingListItems' row.</summary>
		public ShoppingListItemsRow GetShoppingListItemsRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ShoppingListItems - ShopList_ItemListInfo"); return row!=null?new ShoppingListItemsRow(row):null; }

		#endregion
	}
}
