/*
 * Gives typed access to one ShoppingItems row held in a C1DataRow. Its ten columns, at ordinals 0
 * to 9, each have a typed get and set, a null test, a null setter and a static column-name string.
 * Three methods return wrapped parent rows and two return wrapped child arrays through named
 * relations. Nothing is cached, so each call reads or writes the wrapped row directly.
 */
namespace obdalia.DataObjects
{
	public class ShoppingItemsRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal ShoppingItemsRow(C1.Data.C1DataRow r)
		{
			_c1DataRow = r;
		}

		/// <summary>
		/// Returns null for a null row or a row whose rowset name fails the TableName check;
		/// otherwise it wraps r. Navigation code in the other row classes calls the internal
		/// constructor and so bypasses this test.
		/// </summary>
		public static ShoppingItemsRow Obj(C1.Data.C1DataRow r)
		{
			return (r == null || ! r.CheckFullRowsetName("", TableName)) ? null : new ShoppingItemsRow(r);
		}

		public C1.Data.C1DataRow Row
		{ get { return _c1DataRow; } }

		public static string TableName
		{ get { return "ShoppingItems"; } }


		public int ShoppingItemKey
		{
			get
			{
				// The int cast unboxes and succeeds only for a stored int. Call
				// IsShoppingItemKeyNull first if the column may be empty.
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}

			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsShoppingItemKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingItemKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameShoppingItemKey
		{ get { return "ShoppingItemKey"; } }

		public int IngredientKey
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

		public bool IsIngredientKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetIngredientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameIngredientKey
		{ get { return "IngredientKey"; } }

		public int SupplementKey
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

		public bool IsSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSupplementKey
		{ get { return "SupplementKey"; } }

		public bool ActiveFlag
		{
			get
			{
				// Unboxing to bool requires a stored bool; a stored 0 or 1 integer would throw
				// InvalidCastException rather than map to false or true.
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

		public int DfltStorageLocationKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(4);
			}

			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsDfltStorageLocationKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetDfltStorageLocationKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameDfltStorageLocationKey
		{ get { return "DfltStorageLocationKey"; } }

		public int ContainerKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(5);
			}

			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsContainerKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetContainerKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameContainerKey
		{ get { return "ContainerKey"; } }

		public float ContainerServings
		{
			get
			{
				// A stored float such as 0.5f reads back as 0.5, while a stored double of the same
				// value fails the cast.
				return (float)_c1DataRow.GetFieldValueNotNull(6);
			}

			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsContainerServingsNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetContainerServingsNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameContainerServings
		{ get { return "ContainerServings"; } }

		public string Notes
		{
			get
			{
				// A cast to string passes a stored string through unchanged and throws for any
				// other stored type.
				return (string)_c1DataRow.GetFieldValueNotNull(7);
			}

			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameNotes
		{ get { return "Notes"; } }

		public string ShoppingItemName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(8);
			}

			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}

		public bool IsShoppingItemNameNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetShoppingItemNameNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameShoppingItemName
		{ get { return "ShoppingItemName"; } }

		/// <summary>
		/// Ordinal 9 is the last column this class maps. Adding a column means adding a new ordinal
		/// here and a matching FieldName property.
		/// </summary>
		public string BarCode
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(9);
			}

			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}

		public bool IsBarCodeNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetBarCodeNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameBarCode
		{ get { return "BarCode"; } }

		/// <summary>
		/// Uses the relation "Ingredients - ShoppingItems", with this row as the child. A missing
		/// parent yields null.
		/// </summary>
		public IngredientsRow GetIngredientsRow()
		{
			var r = _c1DataRow.GetParentRow("Ingredients - ShoppingItems");
			return (r == null) ? null : new IngredientsRow(r);
		}

		public Nutr_FoodItemInfoRow GetNutr_FoodItemInfoRow()
		{
			var r = _c1DataRow.GetParentRow("Nutr_FoodItemInfo - ShoppingItems");
			return (r == null) ? null : new Nutr_FoodItemInfoRow(r);
		}

		/// <summary>
		/// Builds one ShopList_ItemCostRow per child row, keeping the order GetChildRows returns. A
		/// row with no children gives an empty array.
		/// </summary>
		public ShopList_ItemCostRow[] GetShopList_ItemCostRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingItems - ShopList_ItemCost");
			int n = rr.Length;
			var a = new ShopList_ItemCostRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShopList_ItemCostRow(rr[i]);

			return a;
		}

		/// <summary>
		/// Duplicates the literal used by GetShopList_ItemCostRows. Both must stay identical for
		/// this name to describe the relation the method follows.
		/// </summary>
		public static string RelationNameShoppingItems___ShopList_ItemCost
		{
			get { return "ShoppingItems - ShopList_ItemCost"; }
		}

		/// <summary>
		/// ShoppingListItemsRow.GetShoppingItemsRow walks the same relation, "ShoppingItems -
		/// ShoppingListItems", from the child side back to this row.
		/// </summary>
		public ShoppingListItemsRow[] GetShoppingListItemsRows()
		{
			var rr = _c1DataRow.GetChildRows("ShoppingItems - ShoppingListItems");
			int n = rr.Length;
			var a = new ShoppingListItemsRow[n];

			for (int i = 0; i < n; i++)
				a[i] = new ShoppingListItemsRow(rr[i]);

			return a;
		}

		public static string RelationNameShoppingItems___ShoppingListItems
		{
			get { return "ShoppingItems - ShoppingListItems"; }
		}

		/// <summary>
		/// Same parent pattern as the two lookups above, through "StorageLocations -
		/// ShoppingItems".
		/// </summary>
		public StorageLocationsRow GetStorageLocationsRow()
		{
			var r = _c1DataRow.GetParentRow("StorageLocations - ShoppingItems");
			return (r == null) ? null : new StorageLocationsRow(r);
		}
	}
}
