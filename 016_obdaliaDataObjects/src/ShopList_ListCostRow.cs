using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed DataRow class for the 'ShopList_ListCost' DataTable.
	/// </summary>
	public class ShopList_ListCostRow
	{
		#region Standard Code

		/// <summary> The C1DataRow for this typed row instance.</summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary> CTor</summary>
		/// <param name="row">Underlying C1DataRow</param>
		internal ShopList_ListCostRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		
		/// <summary>Returns a type-checked typed row instance for a given C1DataRow. Note: row must exist, i.e., return value of obtain method won't be null.</summary>
		/// <param name="row">Row to investigate / block</param>
		/// <returns>A type-checked typed row or null</returns>
		public static ShopList_ListCostRow Obj(C1.Data.C1DataRow row)
		{ 
			// Obj gives null for a null row or for any rowset other than 'ShopList_ListCost', so
			// the caller must check the result. Ordinal 0 is ShoppingListKey and ordinal 1 is the
			// Decimal 'Shop List Cost', whose field name contains spaces. GetShoppingListsRow
			// returns null when the relation 'ShoppingLists - ShopList_ListCost' yields no parent.
			// A cost row can therefore exist without a reachable list row.
			if(row == null || !row.CheckFullRowsetName("", "ShopList_ListCost"))
				return null;
			else
				return new ShopList_ListCostRow(row);
		}

		/// <summary>Gets the underlying C1DataRow.</summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		/// <summary>Returns the name of the DataTable related to the typed DataRow class.</summary>
		public static string TableName { get { return "ShopList_ListCost"; } }

		#endregion

		#region Class Property Declarations

		/// <summary>Gets / sets the value of the 'ShoppingListKey' field.</summary>
		public System.Int32 ShoppingListKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(0)); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>Returns true if the 'ShoppingListKey' field is null.</summary>
		public bool IsShoppingListKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		/// <summary> Sets the value of the 'ShoppingListKey' field to null.</summary>
		public void SetShoppingListKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		/// <summary> Fieldname of the 'ShoppingListKey' field.</summary>
		public static string FieldNameShoppingListKey { get { return "ShoppingListKey"; } }
		
		/// <summary>Gets / sets the value of the 'Shop List Cost' field.</summary>
		public System.Decimal Shop_List_Cost { get { return ((System.Decimal)_c1DataRow.GetFieldValueNotNull(1)); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>Returns true if the 'Shop List Cost' field is null.</summary>
		public bool IsShop_List_CostNull() { return _c1DataRow.IsFieldValueNull(1); }
		/// <summary> Sets the value of the 'Shop List Cost' field to null.</summary>
		public void SetShop_List_CostNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary> Fieldname of the 'Shop List Cost' field.</summary>
		public static string FieldNameShop_List_Cost { get { return "Shop List Cost"; } }
		#endregion

		#region Class Relation Property Declarations
		/// <summary>Returns the related 'ShoppingLists' row.</summary>
		public ShoppingListsRow GetShoppingListsRow() { C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ShoppingLists - ShopList_ListCost"); return row!=null?new ShoppingListsRow(row):null; }

		#endregion
	}
}
