/*
 * Gives typed access to a row of the Countries rowset stored in a C1 data row. Obj lets through
 * only rows whose rowset name is Countries. Eight properties then read and write fields 0 to 7 by
 * position, each paired with an Is...Null test and a Set...Null call on the same index.
 * GetStatesRows follows the "Countries - States" relation down to the child rows and wraps each
 * one as a StatesRow. The wrapper caches nothing, so every read reflects the row's current value.
 */
using C1.Data;

namespace dl_lookups.DataObjects
{
    public class CountriesRow
    {
        /// <summary>
        /// Stores the row unchecked; Obj is the entry point that verifies the rowset name before
        /// calling it.
        /// </summary>
        internal CountriesRow(C1.Data.C1DataRow dataRow)
        {
            _c1DataRow = dataRow;
        }

        //---------------------------------------------------------------------------------
        public static CountriesRow Obj(C1.Data.C1DataRow dataRow)
        {
            // return null is dataRow is null, or if dataRow's table name is not '' or its rowset name is not 'Countries'
            return dataRow != null && dataRow.CheckFullRowsetName("", "Countries")
                       ? new CountriesRow(dataRow)
                       : null;
        }

        //     =============================================================================
        // Data members
        //     =============================================================================
        private C1DataRow _c1DataRow;

        /// <summary>
        /// Returns the held C1 row itself, for callers that need it directly; it is the same object
        /// all members read.
        /// </summary>
        public C1.Data.C1DataRow Row
        {
            get { return _c1DataRow; }
        }

        //     =============================================================================
        // Class methods
        //     =============================================================================

        //     %%------------------------------------------------------------------------------

        public static string TableName
        {
            get { return "Countries"; }
        }

        //     =============================================================================
        // Column: dbo.Countries.CountryKey 
        //     =============================================================================
        public int CountryKey
        {
            // Position 0 is the country key. The int unboxing fails for a null or non-int value,
            // so check IsCountryKeyNull first when the field may be empty.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            // Boxes the int and writes it to field 0; no range or uniqueness check happens here.
            set { _c1DataRow.SetFieldValue(0, value); }
        }

        public bool IsCountryKeyNull()
        {
            return _c1DataRow.IsFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        public void SetCountryKeyNull()
        {
            // Stores null in field 0 through the row; IsCountryKeyNull reads that same index.
            _c1DataRow.SetFieldValueNull(0);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameCountryKey
        {
            // Column name text matching the field read at index 0. The name and the index are
            // separate and must be kept in step by hand.
            get { return "CountryKey"; }
        }

        //     =============================================================================
        // Column: dbo.Countries.ActiveFlag 
        //     =============================================================================
        public bool ActiveFlag
        {
            // ActiveFlag sits at index 1, before the description at 2. The indexes here do not
            // follow the key-then-description order of the smaller lookup classes.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); }
        }

        public bool IsActiveFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        public void SetActiveFlagNull()
        {
            _c1DataRow.SetFieldValueNull(1);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameActiveFlag
        {
            get { return "ActiveFlag"; }
        }

        //     =============================================================================
        // Column: dbo.Countries.CountryDesc 
        //     =============================================================================
        public string CountryDesc
        {
            // Index 2 is read as a string; for a null field, test IsCountryDescNull rather than
            // relying on the cast.
            get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
            // Writes the given string to field 2 with no length or content check.
            set { _c1DataRow.SetFieldValue(2, value); }
        }

        public bool IsCountryDescNull()
        {
            return _c1DataRow.IsFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        public void SetCountryDescNull()
        {
            _c1DataRow.SetFieldValueNull(2);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameCountryDesc
        {
            get { return "CountryDesc"; }
        }

        //     =============================================================================
        // Column: dbo.Countries.CuisineDesc 
        //     =============================================================================
        public string CuisineDesc
        {
            // CuisineDesc is a second string column at index 3 with its own null test and null
            // setter.
            get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); }
        }

        public bool IsCuisineDescNull()
        {
            return _c1DataRow.IsFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        public void SetCuisineDescNull()
        {
            _c1DataRow.SetFieldValueNull(3);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameCuisineDesc
        {
            get { return "CuisineDesc"; }
        }

        //     =============================================================================
        // Column: dbo.Countries.OtherFlag 
        //     =============================================================================
        public bool OtherFlag
        {
            // Index 4 holds OtherFlag; a boxed bool is required for the unboxing cast to succeed.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); }
        }

        public bool IsOtherFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(4);
        } //---------------------------------------------------------------------------------

        public void SetOtherFlagNull()
        {
            _c1DataRow.SetFieldValueNull(4);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameOtherFlag
        {
            get { return "OtherFlag"; }
        }

        //     =============================================================================
        // Column: dbo.Countries.DisplaySeq 
        //     =============================================================================
        public int DisplaySeq
        {
            // DisplaySeq is an int at index 5; the class only stores and returns it and does no
            // ordering by it.
            get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
            // Stores the int at index 5 unchanged; the class does not keep values unique or
            // ordered.
            set { _c1DataRow.SetFieldValue(5, value); }
        }

        public bool IsDisplaySeqNull()
        {
            return _c1DataRow.IsFieldValueNull(5);
        } //---------------------------------------------------------------------------------

        public void SetDisplaySeqNull()
        {
            _c1DataRow.SetFieldValueNull(5);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameDisplaySeq
        {
            get { return "DisplaySeq"; }
        }

        //     =============================================================================
        // Column: dbo.Countries.DefaultFlag 
        //     =============================================================================
        public bool DefaultFlag
        {
            // DefaultFlag lives at index 6, after DisplaySeq. ContainersRow has a column of the
            // same name at index 3, so the positions are not interchangeable between classes.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); }
        }

        public bool IsDefaultFlagNull()
        {
            return _c1DataRow.IsFieldValueNull(6);
        } //---------------------------------------------------------------------------------

        public void SetDefaultFlagNull()
        {
            _c1DataRow.SetFieldValueNull(6);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameDefaultFlag
        {
            get { return "DefaultFlag"; }
        }

        //     =============================================================================
        // Column: dbo.Countries.CountryCode 
        //     =============================================================================
        public string CountryCode
        {
            // CountryCode is the last column, index 7, read as a string; no length or format is
            // checked.
            get { return (string)_c1DataRow.GetFieldValueNotNull(7); }
            set { _c1DataRow.SetFieldValue(7, value); }
        }

        public bool IsCountryCodeNull()
        {
            return _c1DataRow.IsFieldValueNull(7);
        } //---------------------------------------------------------------------------------

        public void SetCountryCodeNull()
        {
            // Sets only field 7 to null; the other seven fields are untouched.
            _c1DataRow.SetFieldValueNull(7);
        } //---------------------------------------------------------------------------------

        //------------------------------------------

        //------------------------------------------

        public static string FieldNameCountryCode
        {
            get { return "CountryCode"; }
        }

        //     =============================================================================
        // Foreign Key dbo.Countries.Countries_States 
        //     =============================================================================
        public StatesRow[] GetStatesRows()
        {
            // Fetches child rows through the named relation; the string must match
            // RelationNameCountries___States exactly.
            C1.Data.C1DataRow[] dataRowCollection = _c1DataRow.GetChildRows(@"Countries - States");
            int rowCount = dataRowCollection.Length;
            // The count comes from Length, which is never negative, so the unsigned round trip
            // leaves it unchanged. Five child rows give a five-element array, and none gives an
            // empty array.
            StatesRow[] retRowCollection = new StatesRow[checked ((int)((uint)rowCount))];
            // Wraps each child in the order returned by GetChildRows, so index i of the result
            // matches index i of the source array.
            for (int i = 0; i < rowCount; ++i)
                retRowCollection[i] = new StatesRow(dataRowCollection[i]);
            return retRowCollection;
        }

        public static string RelationNameCountries___States
        {
            // Same literal as GetStatesRows passes; edit both together.
            get { return @"Countries - States"; }
        }
    }
}
