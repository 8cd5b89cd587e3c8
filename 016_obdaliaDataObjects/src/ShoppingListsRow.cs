/*
 * Wraps one ShoppingLists row in a C1DataRow, exposing four columns at ordinals 0 to 3 as typed
 * properties with null tests, null setters and column-name strings. The class has no parent
 * lookups. Its four methods each gather the child rows of one named relation into an array of
 * wrapper objects.
 */
namespace obdalia.DataObjects
{
	public class ShoppingListsRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ShoppingListsRow(C1.Data.C1DataRow r)
		{
			_c1DataRow = r;
		}

		/// <summary>
		/// Returns null for a null row or for a row whose rowset name does not match TableName;
		/// otherwise it wraps r.
		/// </summary>
		public static ShoppingListsRow Obj(C1.Data.C1DataRow r)
		{
			return (r == null || ! r.CheckFullRowsetName("", TableName)) ? null : new ShoppingListsRow(r);
		}

		public C1.Data.C1DataRow Row
		{ get { return _c1DataRow; } }

		public static string TableName
		{ get { return "ShoppingLists"; } }


		public int ShoppingListKey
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

		public bool IsShoppingListKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingListKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameShoppingListKey
		{ get { return "ShoppingListKey"; } }

		public System.DateTime ListDate
		{
			get
			{
				// Unboxing to DateTime succeeds only when a DateTime is stored. A date held as a
				// string would throw rather than be parsed.
				return (System.DateTime)_c1DataRow.GetFieldValueNotNull(1);
			}

			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsListDateNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetListDateNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameListDate
		{ get { return "ListDate"; } }

		public string ListName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(2);
			}

			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsListNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetListNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameListName
		{ get { return "ListName"; } }

		public bool ActiveFlag
		{
			get
			{
				// Requires a stored bool; an integer flag would fail this cast.
				return (bool)_c1DataRow.GetFieldValueNotNull(3);
			}

			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameActiveFlag
		{ get { return "ActiveFlag"; } }

		/// <summary>
		/// Wraps each child row in the order GetChildRows returns it. With no children, the method
		/// returns an empty array.
		/// </summary>
		public ShopList_EventStatusRow[] GetShopList_EventStatusRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingLists - ShopList_EventStatus");
			int n = rr.Length;
			var a = new ShopList_EventStatusRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShopList_EventStatusRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingLists___ShopList_EventStatus
		{
			get { return "ShoppingLists - ShopList_EventStatus"; }
		}

		public ShopList_ListCostRow[] GetShopList_ListCostRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingLists - ShopList_ListCost");
			int n = rr.Length;
			var a = new ShopList_ListCostRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShopList_ListCostRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingLists___ShopList_ListCost
		{
			get { return "ShoppingLists - ShopList_ListCost"; }
		}

		/// <summary>
		/// The same "ShoppingLists - ShoppingEvents" relation is walked upward by
		/// ShoppingEventsRow.GetShoppingListsRow.
		/// </summary>
		public ShoppingEventsRow[] GetShoppingEventsRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingLists - ShoppingEvents");
			int n = rr.Length;
			var a = new ShoppingEventsRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShoppingEventsRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingLists___ShoppingEvents
		{
			get { return "ShoppingLists - ShoppingEvents"; }
		}

		/// <summary>
		/// Mirrors ShoppingListItemsRow.GetShoppingListsRow, which reads the same relation from the
		/// child side.
		/// </summary>
		public ShoppingListItemsRow[] GetShoppingListItemsRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingLists - ShoppingListItems");
			int n = rr.Length;
			var a = new ShoppingListItemsRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShoppingListItemsRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingLists___ShoppingListItems
		{
			get { return "ShoppingLists - ShoppingListItems"; }
		}
	}
}
