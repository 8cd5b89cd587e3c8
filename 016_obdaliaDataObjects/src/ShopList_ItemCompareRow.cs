using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed DataRow class for the 'ShopList_ItemCompare' DataTable.
	/// </summary>
	public class ShopList_ItemCompareRow
	{
		#region Standard Code

		/// <summary> The C1DataRow for this typed row instance.</summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary> CTor</summary>
		/// <param name="row">Underlying C1DataRow</param>
		internal ShopList_ItemCompareRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		
		/// <summary>Returns a type-checked typed row instance for a given C1DataRow. Note: row must exist, i.e., return value of obtain method won't be null.</summary>
		/// <param name="row">Row to investigate / block</param>
		/// <returns>A type-checked typed row or null</returns>
		public static ShopList_ItemCompareRow Obj(C1.Data.C1DataRow row)
		{ 
			// Obj is the only public way to wrap a row, and it returns null instead of throwing,
			// both for a null row and for a row whose rowset name is not 'ShopList_ItemCompare'.
			// Callers must check the result before use. The field accessors in this class read by
			// fixed ordinal, 0 through 5, so wrapping a row from another table would give wrong
			// values or invalid casts. The parent lookup for 'ShopComp_ItemList' goes through the
			// relation name string, so that name must match the schema exactly. The property
			// getters cast whatever GetFieldValueNotNull returns, so a null field must be tested
			// first with the matching IsNull method. The DataTable field names 'Max Date' and 'Max
			// Price' contain spaces, which is why the properties use underscores while the
			// FieldName properties return the spaced names. Code that builds filters or sorts from
			// these names must quote them as needed.
			if(row == null || !row.CheckFullRowsetName("", "ShopList_ItemCompare"))
				return null;
			else
				return new ShopList_ItemCompareRow(row);
		}

		/// <summary>Gets the underlying C1DataRow.</summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		/// <summary>Returns the name of the DataTable related to the typed DataRow class.</summary>
		public static string TableName { get { return "ShopList_ItemCompare"; } }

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
		
		/// <summary>Gets / sets the value of the 'VendorShopKey' field.</summary>
		public System.Int32 VendorShopKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(1)); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>Returns true if the 'VendorShopKey' field is null.</summary>
		public bool IsVendorShopKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		/// <summary> Sets the value of the 'VendorShopKey' field to null.</summary>
		public void SetVendorShopKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary> Fieldname of the 'VendorShopKey' field.</summary>
		public static string FieldNameVendorShopKey { get { return "VendorShopKey"; } }
		
		/// <summary>Gets / sets the value of the 'Max Date' field.</summary>
		public System.DateTime Max_Date { get { return ((System.DateTime)_c1DataRow.GetFieldValueNotNull(2)); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>Returns true if the 'Max Date' field is null.</summary>
		public bool IsMax_DateNull() { return _c1DataRow.IsFieldValueNull(2); }
		/// <summary> Sets the value of the 'Max Date' field to null.</summary>
		public void SetMax_DateNull() { _c1DataRow.SetFieldValueNull(2); }
		/// <summary> Fieldname of the 'Max Date' field.</summary>
		public static string FieldNameMax_Date { get { return "Max Date"; } }
		
		/// <summary>Gets / sets the value of the 'VendorName' field.</summary>
		public System.String VendorName { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(3)); } set { _c1DataRow.SetFieldValue(3, value); } }
		/// <summary>Returns true if the 'VendorName' field is null.</summary>
		public bool IsVendorNameNull() { return _c1DataRow.IsFieldValueNull(3); }
		/// <summary> Sets the value of the 'VendorName' field to null.</summary>
		public void SetVendorNameNull() { _c1DataRow.SetFieldValueNull(3); }
		/// <summary> Fieldname of the 'VendorName' field.</summary>
		public static string FieldNameVendorName { get { return "VendorName"; } }
		
		/// <summary>Gets / sets the value of the 'VendorShopName' field.</summary>
		public System.String VendorShopName { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(4)); } set { _c1DataRow.SetFieldValue(4, value); } }
		/// <summary>Returns true if the 'VendorShopName' field is null.</summary>
		public bool IsVendorShopNameNull() { return _c1DataRow.IsFieldValueNull(4); }
		/// <summary> Sets the value of the 'VendorShopName' field to null.</summary>
		public void SetVendorShopNameNull() { _c1DataRow.SetFieldValueNull(4); }
		/// <summary> Fieldname of the 'VendorShopName' field.</summary>
		public static string FieldNameVendorShopName { get { return "VendorShopName"; } }
		
		/// <summary>Gets / sets the value of the 'Max Price' field.</summary>
		public System.Decimal Max_Price { get { return ((System.Decimal)_c1DataRow.GetFieldValueNotNull(5)); } set { _c1DataRow.SetFieldValue(5, value); } }
		/// <summary>Returns true if the 'Max Price' field is null.</summary>
		public bool IsMax_PriceNull() { return _c1DataRow.IsFieldValueNull(5); }
		/// <summary> Sets the value of the 'Max Price' field to null.</summary>
		public void SetMax_PriceNull() { _c1DataRow.SetFieldValueNull(5); }
		/// <summary> Fieldname of the 'Max Price' field.</summary>
		public static string FieldNameMax_Price { get { return "Max Price"; } }
		#endregion

		#region Class Relation Property Declarations
		/// <summary>Returns the related 'ShopComp_ItemList' row.</summary>
		public ShopComp_ItemListRow GetShopComp_ItemListRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ShopComp_ItemList - ShopList_ItemCompare"); return row!=null?new ShopComp_ItemListRow(row):null; }

		#endregion
	}
}
