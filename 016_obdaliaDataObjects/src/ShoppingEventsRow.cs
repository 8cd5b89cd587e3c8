/*
 * Wraps one C1DataRow from the ShoppingEvents table so callers can use typed properties instead of
 * raw field ordinals. Each of the eight columns, at indexes 0 to 7, has a typed getter and setter,
 * a null test, a null setter and a static column-name string. The remaining methods follow named
 * relations to three parent rows and four child sets, wrapping the results in their own row
 * classes. The wrapped row is the only state, so every read and write goes straight through to it.
 */
namespace obdalia.DataObjects
{
	public class ShoppingEventsRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ShoppingEventsRow(C1.Data.C1DataRow r)
		{
			_c1DataRow = r;
		}

		/// <summary>
		/// Checked entry point for outside callers. It returns null when r is null or when
		/// CheckFullRowsetName("", TableName) is false, so a row from another table is not wrapped.
		/// The internal constructor used by the navigation methods skips this check.
		/// </summary>
		public static ShoppingEventsRow Obj(C1.Data.C1DataRow r)
		{
			return (r == null || ! r.CheckFullRowsetName("", TableName)) ? null : new ShoppingEventsRow(r);
		}

		public C1.Data.C1DataRow Row
		{ get { return _c1DataRow; } }

		public static string TableName
		{ get { return "ShoppingEvents"; } }


		/// <summary>
		/// Addressed by ordinal 0, not by FieldNameShoppingEventKey, so the index must follow the
		/// table's column order. If the columns are reordered, the ordinal and the name string have
		/// to be changed together.
		/// </summary>
		public int ShoppingEventKey
		{
			get
			{
				// A direct unboxing cast succeeds only when the stored object is exactly an int.
				// For a column that may be null, IsShoppingEventKeyNull tests for null without the
				// cast.
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}

			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsShoppingEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameShoppingEventKey
		{ get { return "ShoppingEventKey"; } }

		public int VendorShopKey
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

		public bool IsVendorShopKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetVendorShopKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameVendorShopKey
		{ get { return "VendorShopKey"; } }

		public int ShoppingListKey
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

		public bool IsShoppingListKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetShoppingListKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameShoppingListKey
		{ get { return "ShoppingListKey"; } }

		public int AthleteKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(3);
			}

			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameAthleteKey
		{ get { return "AthleteKey"; } }

		public string ShoppingNotes
		{
			get
			{
				// A cast to string is a reference conversion: a stored string comes back as is,
				// and any other type throws InvalidCastException.
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			}

			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsShoppingNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetShoppingNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameShoppingNotes
		{ get { return "ShoppingNotes"; } }

		public System.DateTime ShoppingDate
		{
			get
			{
				return (System.DateTime)_c1DataRow.GetFieldValueNotNull(5);
			}

			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsShoppingDateNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetShoppingDateNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameShoppingDate
		{ get { return "ShoppingDate"; } }

		public int EventStatus
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(6);
			}

			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsEventStatusNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetEventStatusNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameEventStatus
		{ get { return "EventStatus"; } }

		public float ShoppingDuration
		{
			get
			{
				// Unboxing to float needs a boxed float. A stored 2.5f reads back as 2.5, but a
				// stored double 2.5 would throw InvalidCastException instead of converting.
				return (float)_c1DataRow.GetFieldValueNotNull(7);
			}

			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsShoppingDurationNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetShoppingDurationNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameShoppingDuration
		{ get { return "ShoppingDuration"; } }

		/// <summary>
		/// Looks up the parent through the relation "ShopEvent_Shop - ShoppingEvents". It returns
		/// null when there is no parent rather than a wrapper around null.
		/// </summary>
		public ShopEvent_ShopRow GetShopEvent_ShopRow()
		{
			var r = _c1DataRow.GetParentRow("ShopEvent_Shop - ShoppingEvents");
			return (r == null) ? null : new ShopEvent_ShopRow(r);
		}

		/// <summary>
		/// Wraps every child row of "ShoppingEvents - ShopEvent_EventInfo" in the same order, so
		/// a[i] wraps rr[i]. With no children, n is 0 and the result is an empty array, not null.
		/// </summary>
		public ShopEvent_EventInfoRow[] GetShopEvent_EventInfoRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingEvents - ShopEvent_EventInfo");
			int n = rr.Length;
			var a = new ShopEvent_EventInfoRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShopEvent_EventInfoRow(rr[i]);

			return a;
		}

		/// <summary>
		/// Holds the same text the method above passes to GetChildRows, but the two are written
		/// separately. Renaming the relation means updating both.
		/// </summary>
		public static string RelationNameShoppingEvents___ShopEvent_EventInfo
		{
			get { return "ShoppingEvents - ShopEvent_EventInfo"; }
		}

		public ShopEvent_ItemListRow[] GetShopEvent_ItemListRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingEvents - ShopEvent_ItemList");
			int n = rr.Length;
			var a = new ShopEvent_ItemListRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShopEvent_ItemListRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingEvents___ShopEvent_ItemList
		{
			get { return "ShoppingEvents - ShopEvent_ItemList"; }
		}

		public ShoppingEventItemsRow[] GetShoppingEventItemsRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingEvents - ShoppingEventItems");
			int n = rr.Length;
			var a = new ShoppingEventItemsRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShoppingEventItemsRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingEvents___ShoppingEventItems
		{
			get { return "ShoppingEvents - ShoppingEventItems"; }
		}

		public ShopEvent_GroceryCostsRow[] GetShopEvent_GroceryCostsRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingEvents - ShopEvent_GroceryCosts");
			int n = rr.Length;
			var a = new ShopEvent_GroceryCostsRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShopEvent_GroceryCostsRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingEvents___ShopEvent_GroceryCosts
		{
			get { return "ShoppingEvents - ShopEvent_GroceryCosts"; }
		}

		/// <summary>
		/// ShoppingListsRow.GetShoppingEventsRows walks this same relation, "ShoppingLists -
		/// ShoppingEvents", in the other direction.
		/// </summary>
		public ShoppingListsRow GetShoppingListsRow()
		{
			var r = _c1DataRow.GetParentRow("ShoppingLists - ShoppingEvents");
			return (r == null) ? null : new ShoppingListsRow(r);
		}

		public VendorShopsRow GetVendorShopsRow()
		{
			var r = _c1DataRow.GetParentRow("VendorShops - ShoppingEvents");
			return (r == null) ? null : new VendorShopsRow(r);
		}
	}
}
