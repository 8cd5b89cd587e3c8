/*
 * Wraps one ShoppingListVendors row in a C1DataRow, mapping four columns at ordinals 0 to 3 to
 * typed properties with null tests and column-name strings. Two methods return the wrapped parent
 * rows, and one returns the wrapped child rows of a named relation.
 */
namespace obdalia.DataObjects
{
	public class ShoppingListVendorsRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ShoppingListVendorsRow(C1.Data.C1DataRow r)
		{
			_c1DataRow = r;
		}

		/// <summary>
		/// Returns null when r is null or belongs to a rowset other than TableName, and a wrapper
		/// otherwise.
		/// </summary>
		public static ShoppingListVendorsRow Obj(C1.Data.C1DataRow r)
		{
			return (r == null || ! r.CheckFullRowsetName("", TableName)) ? null : new ShoppingListVendorsRow(r);
		}

		public C1.Data.C1DataRow Row
		{ get { return _c1DataRow; } }

		public static string TableName
		{ get { return "ShoppingListVendors"; } }


		public int ShoppingListVendorKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}

			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsShoppingListVendorKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingListVendorKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameShoppingListVendorKey
		{ get { return "ShoppingListVendorKey"; } }

		public int ShoppingListItemKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}

			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsShoppingListItemKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetShoppingListItemKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameShoppingListItemKey
		{ get { return "ShoppingListItemKey"; } }

		public int VendorShopKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(2);
			}

			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsVendorShopKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetVendorShopKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameVendorShopKey
		{ get { return "VendorShopKey"; } }

		public float ShopQty
		{
			get
			{
				// Unboxing to float throws InvalidCastException if the stored value is a double or
				// an int, even for a value such as 1.
				return (float)_c1DataRow.GetFieldValueNotNull(3);
			}

			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsShopQtyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetShopQtyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameShopQty
		{ get { return "ShopQty"; } }

		/// <summary>
		/// This is the reverse of ShoppingListItemsRow.GetShoppingListVendorsRows: both use
		/// "ShoppingListItems - ShoppingListVendors". It gives null when there is no parent.
		/// </summary>
		public ShoppingListItemsRow GetShoppingListItemsRow()
		{
			var r = _c1DataRow.GetParentRow("ShoppingListItems - ShoppingListVendors");
			return (r == null) ? null : new ShoppingListItemsRow(r);
		}

		/// <summary>
		/// Produces one ShoppingEventItemsRow per child row in the order received; an empty child
		/// set gives a zero-length array.
		/// </summary>
		public ShoppingEventItemsRow[] GetShoppingEventItemsRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingListVendors - ShoppingEventItems");
			int n = rr.Length;
			var a = new ShoppingEventItemsRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShoppingEventItemsRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingListVendors___ShoppingEventItems
		{
			get { return "ShoppingListVendors - ShoppingEventItems"; }
		}

		/// <summary>
		/// Parent lookup through "VendorShops - ShoppingListVendors"; returns null when there is
		/// none.
		/// </summary>
		public VendorShopsRow GetVendorShopsRow()
		{
			var r = _c1DataRow.GetParentRow("VendorShops - ShoppingListVendors");
			return (r == null) ? null : new VendorShopsRow(r);
		}
	}
}
