/*
 * Wraps one row of the "ShopEvent_ItemListInfo" rowset in a typed view. Obj does the type check
 * and the wrapping. Each property reads or writes the underlying C1DataRow by column position. The
 * static name properties give the table and column names as strings. GetShoppingEventItemsRow
 * follows a named relation up to the parent row.
 */
using C1.Data;

namespace obdalia.DataObjects
{
	public class ShopEvent_ItemListInfoRow
	{
		private C1DataRow _c1DataRow;
		
		internal ShopEvent_ItemListInfoRow(C1DataRow c1DataRow){
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null instead of throwing when the row is null or CheckFullRowsetName rejects it,
		/// so callers must null-check the result; the internal constructor skips this check.
		/// </summary>
		public static ShopEvent_ItemListInfoRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)  ||  (! c1DataRow.CheckFullRowsetName("", "ShopEvent_ItemListInfo")))? null: new ShopEvent_ItemListInfoRow(c1DataRow));
		}

		/// <summary>
		/// Underlying C1DataRow
		/// </summary>
		public C1DataRow Row{
			get{ return _c1DataRow; }
		}		

		/// <summary>
		/// Name of the table "ShopEvent_ItemListInfo"
		/// </summary>
		public static string TableName{
			get{ return "ShopEvent_ItemListInfo"; }
		}


		public int ShoppingEventItemKey{
			// Index 0 binds this property to the column's position, not its name, so a change in
			// column order would silently map it to another field.
			get{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set{ _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsShoppingEventItemKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingEventItemKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns name of the column ShoppingEventItemKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShoppingEventItemKey{
			get{ return "ShoppingEventItemKey"; }
		}
		
		
		public string Item{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set{ _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsItemNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetItemNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns name of the column Item in underlying C1DataRow.
		/// </summary>
		public static string FieldNameItem{
			get{ return "Item"; }
		}
		

		public ShoppingEventItemsRow GetShoppingEventItemsRow(){
			// The relation is looked up by its literal name; when no parent row matches, the
			// wrapper is not built and null is returned.
			C1DataRow parentRow = _c1DataRow.GetParentRow("ShoppingEventItems - ShopEvent_ItemListInfo");
			return ((parentRow == null)? null: new ShoppingEventItemsRow(parentRow));
		}
		
		
	}
}
