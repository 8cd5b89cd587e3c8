using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed DataRow class for the 'ShopList_ItemList' DataTable.
	/// </summary>
	public class ShopList_ItemListRow
	{
		#region Standard Code

		/// <summary> The C1DataRow for this typed row instance.</summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary> CTor</summary>
		/// <param name="row">Underlying C1DataRow</param>
		internal ShopList_ItemListRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		
		/// <summary>Returns a type-checked typed row instance for a given C1DataRow. Note: row must exist, i.e., return value of obtain method won't be null.</summary>
		/// <param name="row">Row to investigate / block</param>
		/// <returns>A type-checked typed row or null</returns>
		public static ShopList_ItemListRow Obj(C1.Data.C1DataRow row)
		{ 
			// This returns null when the row is null or its rowset is not 'ShopList_ItemList', so
			// the caller owns the null check. The accessors in this class read ordinals 0 through
			// 8 by position, and the column order must match that layout. ServingSize is cast to
			// Double, while NeededQty elsewhere is a Single, so the two are not interchangeable
			// without conversion. Getters cast the stored value directly, so a null field should
			// be tested with the IsNull method first. The field name 'Item Name' has a space and
			// is exposed as Item_Name. Unlike the other wrappers here, this class declares no
			// relation accessors. A parent or child row has to be reached through the underlying
			// Row.
			if(row == null || !row.CheckFullRowsetName("", "ShopList_ItemList"))
				return null;
			else
				return new ShopList_ItemListRow(row);
		}

		/// <summary>Gets the underlying C1DataRow.</summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		/// <summary>Returns the name of the DataTable related to the typed DataRow class.</summary>
		public static string TableName { get { return "ShopList_ItemList"; } }

		#endregion

		#region Class Property Declarations

		/// <summary>Gets / sets the value of the 'ShoppingItemKey' field.</summary>
		public System.Int32 ShoppingItemKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(0)); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>Returns true if the 'ShoppingItemKey' field is null.</summary>
		public bool IsShoppingItemKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		/// <summary> Sets the value of the 'ShoppingItemKey' field to null.</summary>
		public void SetShoppingItemKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		/// <summary> Fieldname of the 'ShoppingItemKey' field.</summary>
		public static string FieldNameShoppingItemKey { get { return "ShoppingItemKey"; } }
		
		/// <summary>Gets / sets the value of the 'Item' field.</summary>
		public System.String Item { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(1)); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>Returns true if the 'Item' field is null.</summary>
		public bool IsItemNull() { return _c1DataRow.IsFieldValueNull(1); }
		/// <summary> Sets the value of the 'Item' field to null.</summary>
		public void SetItemNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary> Fieldname of the 'Item' field.</summary>
		public static string FieldNameItem { get { return "Item"; } }
		
		/// <summary>Gets / sets the value of the 'Conservation' field.</summary>
		public System.String Conservation { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(2)); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>Returns true if the 'Conservation' field is null.</summary>
		public bool IsConservationNull() { return _c1DataRow.IsFieldValueNull(2); }
		/// <summary> Sets the value of the 'Conservation' field to null.</summary>
		public void SetConservationNull() { _c1DataRow.SetFieldValueNull(2); }
		/// <summary> Fieldname of the 'Conservation' field.</summary>
		public static string FieldNameConservation { get { return "Conservation"; } }
		
		/// <summary>Gets / sets the value of the 'Item Name' field.</summary>
		public System.String Item_Name { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(3)); } set { _c1DataRow.SetFieldValue(3, value); } }
		/// <summary>Returns true if the 'Item Name' field is null.</summary>
		public bool IsItem_NameNull() { return _c1DataRow.IsFieldValueNull(3); }
		/// <summary> Sets the value of the 'Item Name' field to null.</summary>
		public void SetItem_NameNull() { _c1DataRow.SetFieldValueNull(3); }
		/// <summary> Fieldname of the 'Item Name' field.</summary>
		public static string FieldNameItem_Name { get { return "Item Name"; } }
		
		/// <summary>Gets / sets the value of the 'Manufacturer' field.</summary>
		public System.String Manufacturer { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(4)); } set { _c1DataRow.SetFieldValue(4, value); } }
		/// <summary>Returns true if the 'Manufacturer' field is null.</summary>
		public bool IsManufacturerNull() { return _c1DataRow.IsFieldValueNull(4); }
		/// <summary> Sets the value of the 'Manufacturer' field to null.</summary>
		public void SetManufacturerNull() { _c1DataRow.SetFieldValueNull(4); }
		/// <summary> Fieldname of the 'Manufacturer' field.</summary>
		public static string FieldNameManufacturer { get { return "Manufacturer"; } }
		
		/// <summary>Gets / sets the value of the 'Container' field.</summary>
		public System.String Container { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(5)); } set { _c1DataRow.SetFieldValue(5, value); } }
		/// <summary>Returns true if the 'Container' field is null.</summary>
		public bool IsContainerNull() { return _c1DataRow.IsFieldValueNull(5); }
		/// <summary> Sets the value of the 'Container' field to null.</summary>
		public void SetContainerNull() { _c1DataRow.SetFieldValueNull(5); }
		/// <summary> Fieldname of the 'Container' field.</summary>
		public static string FieldNameContainer { get { return "Container"; } }
		
		/// <summary>Gets / sets the value of the 'ServingSize' field.</summary>
		public System.Double ServingSize { get { return ((System.Double)_c1DataRow.GetFieldValueNotNull(6)); } set { _c1DataRow.SetFieldValue(6, value); } }
		/// <summary>Returns true if the 'ServingSize' field is null.</summary>
		public bool IsServingSizeNull() { return _c1DataRow.IsFieldValueNull(6); }
		/// <summary> Sets the value of the 'ServingSize' field to null.</summary>
		public void SetServingSizeNull() { _c1DataRow.SetFieldValueNull(6); }
		/// <summary> Fieldname of the 'ServingSize' field.</summary>
		public static string FieldNameServingSize { get { return "ServingSize"; } }
		
		/// <summary>Gets / sets the value of the 'Contents' field.</summary>
		public System.String Contents { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(7)); } set { _c1DataRow.SetFieldValue(7, value); } }
		/// <summary>Returns true if the 'Contents' field is null.</summary>
		public bool IsContentsNull() { return _c1DataRow.IsFieldValueNull(7); }
		/// <summary> Sets the value of the 'Contents' field to null.</summary>
		public void SetContentsNull() { _c1DataRow.SetFieldValueNull(7); }
		/// <summary> Fieldname of the 'Contents' field.</summary>
		public static string FieldNameContents { get { return "Contents"; } }
		
		/// <summary>Gets / sets the value of the 'UOM' field.</summary>
		public System.String UOM { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(8)); } set { _c1DataRow.SetFieldValue(8, value); } }
		/// <summary>Returns true if the 'UOM' field is null.</summary>
		public bool IsUOMNull() { return _c1DataRow.IsFieldValueNull(8); }
		/// <summary> Sets the value of the 'UOM' field to null.</summary>
		public void SetUOMNull() { _c1DataRow.SetFieldValueNull(8); }
		/// <summary> Fieldname of the 'UOM' field.</summary>
		public static string FieldNameUOM { get { return "UOM"; } }
		#endregion
	}
}
