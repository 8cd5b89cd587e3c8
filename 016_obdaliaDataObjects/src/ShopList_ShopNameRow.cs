using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed DataRow class for the 'ShopList_ShopName' DataTable.
	/// </summary>
	public class ShopList_ShopNameRow
	{
		#region Standard Code

		/// <summary> The C1DataRow for this typed row instance.</summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary> CTor</summary>
		/// <param name="row">Underlying C1DataRow</param>
		internal ShopList_ShopNameRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		
		/// <summary>Returns a type-checked typed row instance for a given C1DataRow. Note: row must exist, i.e., return value of obtain method won't be null.</summary>
		/// <param name="row">Row to investigate / block</param>
		/// <returns>A type-checked typed row or null</returns>
		public static ShopList_ShopNameRow Obj(C1.Data.C1DataRow row)
		{ 
			// This returns null for a null row or a rowset other than 'ShopList_ShopName'. The
			// accessors read ordinals 0 through 3, which are VendorShopKey, VendorName,
			// VendorShopName and 'Shop Name'. Shop_Name is a field of its own, separate from
			// VendorShopName, and both are read independently. The FieldName of Shop_Name has a
			// space. This class declares no relation accessors, so linking it to vendors goes
			// through VendorShopKey or the underlying Row.
			if(row == null || !row.CheckFullRowsetName("", "ShopList_ShopName"))
				return null;
			else
				return new ShopList_ShopNameRow(row);
		}

		/// <summary>Gets the underlying C1DataRow.</summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		/// <summary>Returns the name of the DataTable related to the typed DataRow class.</summary>
		public static string TableName { get { return "ShopList_ShopName"; } }

		#endregion

		#region Class Property Declarations

		/// <summary>Gets / sets the value of the 'VendorShopKey' field.</summary>
		public System.Int32 VendorShopKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(0)); } set { _c1DataRow.SetFieldValue(0, value); } }
		/// <summary>Returns true if the 'VendorShopKey' field is null.</summary>
		public bool IsVendorShopKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		/// <summary> Sets the value of the 'VendorShopKey' field to null.</summary>
		public void SetVendorShopKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		/// <summary> Fieldname of the 'VendorShopKey' field.</summary>
		public static string FieldNameVendorShopKey { get { return "VendorShopKey"; } }
		
		/// <summary>Gets / sets the value of the 'VendorName' field.</summary>
		public System.String VendorName { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(1)); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>Returns true if the 'VendorName' field is null.</summary>
		public bool IsVendorNameNull() { return _c1DataRow.IsFieldValueNull(1); }
		/// <summary> Sets the value of the 'VendorName' field to null.</summary>
		public void SetVendorNameNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary> Fieldname of the 'VendorName' field.</summary>
		public static string FieldNameVendorName { get { return "VendorName"; } }
		
		/// <summary>Gets / sets the value of the 'VendorShopName' field.</summary>
		public System.String VendorShopName { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(2)); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>Returns true if the 'VendorShopName' field is null.</summary>
		public bool IsVendorShopNameNull() { return _c1DataRow.IsFieldValueNull(2); }
		/// <summary> Sets the value of the 'VendorShopName' field to null.</summary>
		public void SetVendorShopNameNull() { _c1DataRow.SetFieldValueNull(2); }
		/// <summary> Fieldname of the 'VendorShopName' field.</summary>
		public static string FieldNameVendorShopName { get { return "VendorShopName"; } }
		
		/// <summary>Gets / sets the value of the 'Shop Name' field.</summary>
		public System.String Shop_Name { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(3)); } set { _c1DataRow.SetFieldValue(3, value); } }
		/// <summary>Returns true if the 'Shop Name' field is null.</summary>
		public bool IsShop_NameNull() { return _c1DataRow.IsFieldValueNull(3); }
		/// <summary> Sets the value of the 'Shop Name' field to null.</summary>
		public void SetShop_NameNull() { _c1DataRow.SetFieldValueNull(3); }
		/// <summary> Fieldname of the 'Shop Name' field.</summary>
		public static string FieldNameShop_Name { get { return "Shop Name"; } }
		#endregion
	}
}
