using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed DataRow class for the 'ShopList_ItemCost' DataTable.
	/// </summary>
	public class ShopList_ItemCostRow
	{
		#region Standard Code

		/// <summary> The C1DataRow for this typed row instance.</summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary> CTor</summary>
		/// <param name="row">Underlying C1DataRow</param>
		internal ShopList_ItemCostRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		
		/// <summary>Returns a type-checked typed row instance for a given C1DataRow. Note: row must exist, i.e., return value of obtain method won't be null.</summary>
		/// <param name="row">Row to investigate / block</param>
		/// <returns>A type-checked typed row or null</returns>
		public static ShopList_ItemCostRow Obj(C1.Data.C1DataRow row)
		{ 
			// This returns null for a null row or for a row that does not belong to the
			// 'ShopList_ItemCost' rowset, so callers must test for null before use. The guard
			// matters because the accessors read fixed ordinals 0 and 1 and cast to Int32 and
			// Decimal. A row from another table would give wrong values or an invalid cast. The
			// FieldName for Max_Price is 'Max Price', with a space. Use FieldNameMax_Price rather
			// than the property name when looking the column up by name.
			if(row == null || !row.CheckFullRowsetName("", "ShopList_ItemCost"))
				return null;
			else
				return new ShopList_ItemCostRow(row);
		}

		/// <summary>Gets the underlying C1DataRow.</summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		/// <summary>Returns the name of the DataTable related to the typed DataRow class.</summary>
		public static string TableName { get { return "ShopList_ItemCost"; } }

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
		
		/// <summary>Gets / sets the value of the 'Max Price' field.</summary>
		public System.Decimal Max_Price { get { return ((System.Decimal)_c1DataRow.GetFieldValueNotNull(1)); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>Returns true if the 'Max Price' field is null.</summary>
		public bool IsMax_PriceNull() { return _c1DataRow.IsFieldValueNull(1); }
		/// <summary> Sets the value of the 'Max Price' field to null.</summary>
		public void SetMax_PriceNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary> Fieldname of the 'Max Price' field.</summary>
		public static string FieldNameMax_Price { get { return "Max Price"; } }
		#endregion

		#region Class Relation Property Declarations
		/// <summary>Returns the related 'ShoppingItems' row.</summary>
		public ShoppingItemsRow GetShoppingItemsRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ShoppingItems - ShopList_ItemCost"); return row!=null?new ShoppingItemsRow(row):null; }

		#endregion
	}
}
