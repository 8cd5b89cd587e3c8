/*
 * Wraps one ShoppingListItems row in a C1DataRow and exposes its five columns, at ordinals 0 to 4,
 * as typed properties with null tests, null setters and column-name strings. Two methods return
 * the wrapped parent rows, and two return arrays of wrapped child rows, each through a named
 * relation.
 */
namespace obdalia.DataObjects
{
	public class ShoppingListItemsRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ShoppingListItemsRow(C1.Data.C1DataRow r)
		{
			_c1DataRow = r;
		}

		/// <summary>
		/// Yields null for a null row or a row whose rowset name does not match TableName;
		/// otherwise it returns a new wrapper.
		/// </summary>
		public static ShoppingListItemsRow Obj(C1.Data.C1DataRow r)
		{
			return (r == null || ! r.CheckFullRowsetName("", TableName)) ? null : new ShoppingListItemsRow(r);
		}

		public C1.Data.C1DataRow Row
		{ get { return _c1DataRow; } }

		public static string TableName
		{ get { return "ShoppingListItems"; } }


		public int ShoppingListItemKey
		{
			get
			{
				// Unboxes ordinal 0; this succeeds only when the stored value is a boxed int.
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}

			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsShoppingListItemKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingListItemKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameShoppingListItemKey
		{ get { return "ShoppingListItemKey"; } }

		public int ShoppingListKey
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

		public bool IsShoppingListKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetShoppingListKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameShoppingListKey
		{ get { return "ShoppingListKey"; } }

		public int ShoppingItemKey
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

		public bool IsShoppingItemKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetShoppingItemKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameShoppingItemKey
		{ get { return "ShoppingItemKey"; } }

		public float NeededQty
		{
			get
			{
				// Unboxing needs a stored float. For example, 3f reads as 3, while a stored int 3
				// throws InvalidCastException.
				return (float)_c1DataRow.GetFieldValueNotNull(3);
			}

			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsNeededQtyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetNeededQtyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameNeededQty
		{ get { return "NeededQty"; } }

		public string Notes
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			}

			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameNotes
		{ get { return "Notes"; } }

		/// <summary>
		/// Follows "ShoppingItems - ShoppingListItems" up to the item this line refers to. It
		/// returns null when the row has no parent in that relation.
		/// </summary>
		public ShoppingItemsRow GetShoppingItemsRow()
		{
			var r = _c1DataRow.GetParentRow("ShoppingItems - ShoppingListItems");
			return (r == null) ? null : new ShoppingItemsRow(r);
		}

		/// <summary>
		/// Wraps each child of "ShoppingListItems - ShopList_ItemListInfo" in order, so the array
		/// length equals rr.Length; no children gives an empty array.
		/// </summary>
		public ShopList_ItemListInfoRow[] GetShopList_ItemListInfoRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingListItems - ShopList_ItemListInfo");
			int n = rr.Length;
			var a = new ShopList_ItemListInfoRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShopList_ItemListInfoRow(rr[i]);

			return a;
		}

		/// <summary>
		/// Must stay identical to the literal in GetShopList_ItemListInfoRows, because the two are
		/// not linked in code.
		/// </summary>
		public static string RelationNameShoppingListItems___ShopList_ItemListInfo
		{
			get { return "ShoppingListItems - ShopList_ItemListInfo"; }
		}

		public ShoppingListVendorsRow[] GetShoppingListVendorsRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingListItems - ShoppingListVendors");
			int n = rr.Length;
			var a = new ShoppingListVendorsRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShoppingListVendorsRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingListItems___ShoppingListVendors
		{
			get { return "ShoppingListItems - ShoppingListVendors"; }
		}

		/// <summary>
		/// ShoppingListsRow.GetShoppingListItemsRows walks this relation from the other end.
		/// </summary>
		public ShoppingListsRow GetShoppingListsRow()
		{
			var r = _c1DataRow.GetParentRow("ShoppingLists - ShoppingListItems");
			return (r == null) ? null : new ShoppingListsRow(r);
		}
	}
}
