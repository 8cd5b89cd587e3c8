/*
 * Exposes a StorageLocations row through typed accessors for a key, a description and two flags,
 * all reached by field ordinal. It walks two relations down to child rows in ShoppingEventItems
 * and ShoppingItems. Each child getter asks the wrapped row for its children by relation name and
 * wraps every returned row one to one, in the order returned. Static name properties give the
 * table, column and relation strings for code that works with the raw C1DataRow.
 */
using System;
using System.Linq;

using C1.Data;

namespace obdalia.DataObjects
{
    public class StorageLocationsRow
    {
        private C1DataRow _c1DataRow;

        internal StorageLocationsRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static StorageLocationsRow Obj(C1DataRow row)
        {
            // Null or a row from another rowset gives null; only a matching row is wrapped.
            return row != null && row.CheckFullRowsetName("", "StorageLocations") ? new StorageLocationsRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableName { get { return "StorageLocations"; } }

        
        public int StorageLocationKey
        {
            get { return (int)_c1DataRow.GetFieldValueNotNull( 0); }
            set { _c1DataRow.SetFieldValue( 0, value); }
        }

        public bool IsStorageLocationKeyNull()
        { return _c1DataRow.IsFieldValueNull( 0); }

        public void SetStorageLocationKeyNull()
        { _c1DataRow.SetFieldValueNull( 0); }

        public static string FieldNameStorageLocationKey { get { return "StorageLocationKey"; } }

        public string StorageLocationDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull( 1); }
            set { _c1DataRow.SetFieldValue( 1, value); }
        }

        public bool IsStorageLocationDescNull()
        { return _c1DataRow.IsFieldValueNull( 1); }

        public void SetStorageLocationDescNull()
        { _c1DataRow.SetFieldValueNull( 1); }

        public static string FieldNameStorageLocationDesc { get { return "StorageLocationDesc"; } }

        public bool ActiveFlag
        {
            // Both flags unbox to bool, so the getter throws unless the field holds a boxed bool;
            // check IsActiveFlagNull first when the field may be empty.
            get { return (bool)_c1DataRow.GetFieldValueNotNull( 2); }
            set { _c1DataRow.SetFieldValue( 2, value); }
        }

        public bool IsActiveFlagNull()
        { return _c1DataRow.IsFieldValueNull( 2); }

        public void SetActiveFlagNull()
        { _c1DataRow.SetFieldValueNull( 2); }

        public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

        public bool DefaultFlag
        {
            get { return (bool)_c1DataRow.GetFieldValueNotNull( 3); }
            set { _c1DataRow.SetFieldValue( 3, value); }
        }

        public bool IsDefaultFlagNull()
        { return _c1DataRow.IsFieldValueNull( 3); }

        public void SetDefaultFlagNull()
        { _c1DataRow.SetFieldValueNull( 3); }

        public static string FieldNameDefaultFlag { get { return "DefaultFlag"; } }
        
        public ShoppingEventItemsRow[] GetShoppingEventItemsRows ()
        {
            // This literal must stay identical to
            // RelationNameStorageLocations___ShoppingEventItems below, since both name the same
            // relation.
            C1DataRow[] rows = _c1DataRow.GetChildRows("StorageLocations - ShoppingEventItems");

            // Count() is the LINQ extension over the array; with three child rows the loop fills
            // indices 0 to 2, and a zero-length result gives an empty array.
            int rowCount = rows.Count();
            ShoppingEventItemsRow[] tableRows = new ShoppingEventItemsRow[rowCount];
            for(int i = 0; i < rowCount; i++)
            {
                // Uses the internal constructor and skips the rowset-name check that Obj performs,
                // relying on the relation to deliver rows of the child table.
                tableRows[i] = new ShoppingEventItemsRow(rows[i]);
            }
            return tableRows;
        }

        public static string RelationNameStorageLocations___ShoppingEventItems { get { return "StorageLocations - ShoppingEventItems"; } }
        
        public ShoppingItemsRow[] GetShoppingItemsRows ()
        {
            // Same pattern as above; this string must match
            // RelationNameStorageLocations___ShoppingItems.
            C1DataRow[] rows = _c1DataRow.GetChildRows("StorageLocations - ShoppingItems");

            int rowCount = rows.Count();
            ShoppingItemsRow[] tableRows = new ShoppingItemsRow[rowCount];
            for(int i = 0; i < rowCount; i++)
            {
                tableRows[i] = new ShoppingItemsRow(rows[i]);
            }
            return tableRows;
        }

        public static string RelationNameStorageLocations___ShoppingItems { get { return "StorageLocations - ShoppingItems"; } }
    }

}
