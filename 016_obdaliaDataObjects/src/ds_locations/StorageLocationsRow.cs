/*
 * Wraps one row of the StorageLocations rowset in the ds_locations data set with typed properties.
 * Each property reads or writes a fixed field ordinal, 0 to 3, of the wrapped C1DataRow, and each
 * has an Is...Null method to test the field and a Set...Null method to clear it. Instances come
 * from Obj, which rejects rows from any other rowset. Static properties give the table and column
 * names as strings.
 */
using C1.Data;

namespace obdalia.DataObjects.ds_locations {
    public class StorageLocationsRow {
        private C1DataRow _c1DataRow;
        internal StorageLocationsRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow; }
        /// <summary>
        /// Returns null instead of throwing when the row is null or CheckFullRowsetName does not
        /// match ds_locations/StorageLocations, so callers must check the result before use.
        /// </summary>
        public static StorageLocationsRow Obj(C1DataRow c1DataRow) {
            if (c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_locations", "StorageLocations")) return null;
            return new StorageLocationsRow(c1DataRow);
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableViewName { get { return @"StorageLocations"; } }

        /// <summary>StorageLocationKey</summary>
        public int StorageLocationKey {
            // Fields are read by ordinal, not by name, so ordinals 0 to 3 must follow the rowset's
            // column order; the cast to int fails at run time if the stored value has another
            // type.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); }
        }
        /// <summary>
        /// Lets a caller test for null before reading StorageLocationKey, whose getter goes through
        /// GetFieldValueNotNull.
        /// </summary>
        public bool IsStorageLocationKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetStorageLocationKeyNull() { _c1DataRow.SetFieldValueNull(0); }
        public static string FieldNameStorageLocationKey { get { return @"StorageLocationKey"; } }

        /// <summary>StorageLocationDesc</summary>
        public string StorageLocationDesc {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }
        public bool IsStorageLocationDescNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetStorageLocationDescNull() { _c1DataRow.SetFieldValueNull(1); }
        public static string FieldNameStorageLocationDesc { get { return @"StorageLocationDesc"; } }

        /// <summary>ActiveFlag</summary>
        public bool ActiveFlag {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); }
        }
        public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetActiveFlagNull() { _c1DataRow.SetFieldValueNull(2); }
        public static string FieldNameActiveFlag { get { return @"ActiveFlag"; } }

        /// <summary>DefaultFlag</summary>
        public bool DefaultFlag {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }
        public bool IsDefaultFlagNull() { return _c1DataRow.IsFieldValueNull(3); }
        public void SetDefaultFlagNull() { _c1DataRow.SetFieldValueNull(3); }
        public static string FieldNameDefaultFlag { get { return @"DefaultFlag"; } }
    }

}
