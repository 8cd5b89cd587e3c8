/*
 * Wraps one ShopEvent_GroceryCosts row in a typed view of a shopping-event key and a cost,
 * addressed by ordinals 0 and 1. The view can climb to the owning ShoppingEvents row through a
 * named relation. Reads, writes and null handling all go straight to the wrapped C1DataRow, so
 * changes show up in it at once.
 */
using System.Collections.Generic;

using C1.Data;

namespace obdalia.DataObjects
{
    public class ShopEvent_GroceryCostsRow
    {
        private C1DataRow _c1DataRow;

        internal ShopEvent_GroceryCostsRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static ShopEvent_GroceryCostsRow Obj(C1DataRow row)
        {
            // Null input or a row that fails the rowset-name check returns null, so the cast below
            // never sees a foreign row through this path.
            return row != null && row.CheckFullRowsetName("", "ShopEvent_GroceryCosts") ? new ShopEvent_GroceryCostsRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableName { get { return "ShopEvent_GroceryCosts"; } }

        
        public int ShoppingEventKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull( 0); }
            set { _c1DataRow.SetFieldValue( 0, value); }
        }

        public bool IsShoppingEventKeyNull()
        { return _c1DataRow.IsFieldValueNull( 0); }

        public void SetShoppingEventKeyNull()
        { _c1DataRow.SetFieldValueNull( 0); }

        public static string FieldNameShoppingEventKey { get { return "ShoppingEventKey"; } }

        public double Grocery_List_Cost
        {
            // The cast unboxes to double exactly, so a field holding a boxed float or decimal
            // throws even though the number would fit.
            get { return (double)_c1DataRow.GetFieldValueNotNull( 1); }
            set { _c1DataRow.SetFieldValue( 1, value); }
        }

        public bool IsGrocery_List_CostNull()
        { return _c1DataRow.IsFieldValueNull( 1); }

        public void SetGrocery_List_CostNull()
        { _c1DataRow.SetFieldValueNull( 1); }

        /// <summary>
        /// The column name has spaces where the property has underscores, so build string lookups
        /// from this value, not from the property name.
        /// </summary>
        public static string FieldNameGrocery_List_Cost { get { return "Grocery List Cost"; } }
        
        public ShoppingEventsRow GetShoppingEventsRow ()
        {
            // The parent is wrapped directly with the internal constructor, and a missing parent
            // gives null.
            C1DataRow row = _c1DataRow.GetParentRow("ShoppingEvents - ShopEvent_GroceryCosts");

            return row == null ? null : new ShoppingEventsRow(row);
        }
    }

}
