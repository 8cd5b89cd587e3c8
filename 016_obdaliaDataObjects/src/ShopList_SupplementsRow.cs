using System;
using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed DataRow class for the 'ShopList_Supplements' DataTable.
	/// </summary>
	public class ShopList_SupplementsRow
	{
		#region Standard Code

		/// <summary> The C1DataRow for this typed row instance.</summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary> CTor</summary>
		/// <param name="row">Underlying C1DataRow</param>
		internal ShopList_SupplementsRow(C1.Data.C1DataRow row) { _c1DataRow = row; }
		
		/// <summary>Returns a type-checked typed row instance for a given C1DataRow. Note: row must exist, i.e., return value of obtain method won't be null.</summary>
		/// <param name="row">Row to investigate / block</param>
		/// <returns>A type-checked typed row or null</returns>
		public static ShopList_SupplementsRow Obj(C1.Data.C1DataRow row)
		{ 
			// This returns null for a null row or a rowset other than 'ShopList_Supplements', so
			// callers must check the result. The accessors use fixed ordinals 0 through 6.
			// ManufacturerKey (5) and ContainerKey (6) are Int32 keys, kept beside the text fields
			// ManufacturerDesc (2) and ContainerDesc (3). Changing a key does not update its
			// description in this row. 'Food Item' has a space in its field name. The getters cast
			// without a null check, so the IsNull method should be called first on nullable
			// columns. No relation accessors are declared here.
			if(row == null || !row.CheckFullRowsetName("", "ShopList_Supplements"))
				return null;
			else
				return new ShopList_SupplementsRow(row);
		}

		/// <summary>Gets the underlying C1DataRow.</summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow; } }

		/// <summary>Returns the name of the DataTable related to the typed DataRow class.</summary>
		public static string TableName { get { return "ShopList_Supplements"; } }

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
		
		/// <summary>Gets / sets the value of the 'SupplementName' field.</summary>
		public System.String SupplementName { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(1)); } set { _c1DataRow.SetFieldValue(1, value); } }
		/// <summary>Returns true if the 'SupplementName' field is null.</summary>
		public bool IsSupplementNameNull() { return _c1DataRow.IsFieldValueNull(1); }
		/// <summary> Sets the value of the 'SupplementName' field to null.</summary>
		public void SetSupplementNameNull() { _c1DataRow.SetFieldValueNull(1); }
		/// <summary> Fieldname of the 'SupplementName' field.</summary>
		public static string FieldNameSupplementName { get { return "SupplementName"; } }
		
		/// <summary>Gets / sets the value of the 'ManufacturerDesc' field.</summary>
		public System.String ManufacturerDesc { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(2)); } set { _c1DataRow.SetFieldValue(2, value); } }
		/// <summary>Returns true if the 'ManufacturerDesc' field is null.</summary>
		public bool IsManufacturerDescNull() { return _c1DataRow.IsFieldValueNull(2); }
		/// <summary> Sets the value of the 'ManufacturerDesc' field to null.</summary>
		public void SetManufacturerDescNull() { _c1DataRow.SetFieldValueNull(2); }
		/// <summary> Fieldname of the 'ManufacturerDesc' field.</summary>
		public static string FieldNameManufacturerDesc { get { return "ManufacturerDesc"; } }
		
		/// <summary>Gets / sets the value of the 'ContainerDesc' field.</summary>
		public System.String ContainerDesc { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(3)); } set { _c1DataRow.SetFieldValue(3, value); } }
		/// <summary>Returns true if the 'ContainerDesc' field is null.</summary>
		public bool IsContainerDescNull() { return _c1DataRow.IsFieldValueNull(3); }
		/// <summary> Sets the value of the 'ContainerDesc' field to null.</summary>
		public void SetContainerDescNull() { _c1DataRow.SetFieldValueNull(3); }
		/// <summary> Fieldname of the 'ContainerDesc' field.</summary>
		public static string FieldNameContainerDesc { get { return "ContainerDesc"; } }
		
		/// <summary>Gets / sets the value of the 'Food Item' field.</summary>
		public System.String Food_Item { get { return ((System.String)_c1DataRow.GetFieldValueNotNull(4)); } set { _c1DataRow.SetFieldValue(4, value); } }
		/// <summary>Returns true if the 'Food Item' field is null.</summary>
		public bool IsFood_ItemNull() { return _c1DataRow.IsFieldValueNull(4); }
		/// <summary> Sets the value of the 'Food Item' field to null.</summary>
		public void SetFood_ItemNull() { _c1DataRow.SetFieldValueNull(4); }
		/// <summary> Fieldname of the 'Food Item' field.</summary>
		public static string FieldNameFood_Item { get { return "Food Item"; } }
		
		/// <summary>Gets / sets the value of the 'ManufacturerKey' field.</summary>
		public System.Int32 ManufacturerKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(5)); } set { _c1DataRow.SetFieldValue(5, value); } }
		/// <summary>Returns true if the 'ManufacturerKey' field is null.</summary>
		public bool IsManufacturerKeyNull() { return _c1DataRow.IsFieldValueNull(5); }
		/// <summary> Sets the value of the 'ManufacturerKey' field to null.</summary>
		public void SetManufacturerKeyNull() { _c1DataRow.SetFieldValueNull(5); }
		/// <summary> Fieldname of the 'ManufacturerKey' field.</summary>
		public static string FieldNameManufacturerKey { get { return "ManufacturerKey"; } }
		
		/// <summary>Gets / sets the value of the 'ContainerKey' field.</summary>
		public System.Int32 ContainerKey { get { return ((System.Int32)_c1DataRow.GetFieldValueNotNull(6)); } set { _c1DataRow.SetFieldValue(6, value); } }
		/// <summary>Returns true if the 'ContainerKey' field is null.</summary>
		public bool IsContainerKeyNull() { return _c1DataRow.IsFieldValueNull(6); }
		/// <summary> Sets the value of the 'ContainerKey' field to null.</summary>
		public void SetContainerKeyNull() { _c1DataRow.SetFieldValueNull(6); }
		/// <summary> Fieldname of the 'ContainerKey' field.</summary>
		public static string FieldNameContainerKey { get { return "ContainerKey"; } }
		#endregion
	}
}
