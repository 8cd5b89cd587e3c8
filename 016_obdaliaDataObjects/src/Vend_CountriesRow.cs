/*
 * Wraps one Vend_Countries row, exposing field 0 as an int key and field 1 as a string
 * description. Each field has a null test and a null setter. This wrapper has no relation
 * navigation of its own.
 */
using C1.Data;

namespace obdalia.DataObjects
{
    public class Vend_CountriesRow
    {
        private C1DataRow _c1DataRow;

        internal Vend_CountriesRow(C1DataRow row)
        {
            _c1DataRow = row;
        }

        public static Vend_CountriesRow Obj(C1DataRow row)
        {
            // Null or a row that fails the rowset-name check returns null instead of a wrapper.
            return row != null && row.CheckFullRowsetName("", "Vend_Countries") ? new Vend_CountriesRow(row) : null;
        }

        public C1DataRow Row { get { return _c1DataRow; } }

        public static string TableName { get { return "Vend_Countries"; } }

        
        public int CountryKey
        {
            // Unboxing to int throws InvalidCastException unless field 0 holds a boxed int.
            get { return (int)_c1DataRow.GetFieldValueNotNull( 0); }
            set { _c1DataRow.SetFieldValue( 0, value); }
        }

        public bool IsCountryKeyNull()
        { return _c1DataRow.IsFieldValueNull( 0); }

        public void SetCountryKeyNull()
        { _c1DataRow.SetFieldValueNull( 0); }

        public static string FieldNameCountryKey { get { return "CountryKey"; } }

        public string CountryDesc
        {
            get { return (string)_c1DataRow.GetFieldValueNotNull( 1); }
            set { _c1DataRow.SetFieldValue( 1, value); }
        }

        /// <summary>
        /// Use this test before reading CountryDesc when the field may be empty.
        /// </summary>
        public bool IsCountryDescNull()
        { return _c1DataRow.IsFieldValueNull( 1); }

        public void SetCountryDescNull()
        { _c1DataRow.SetFieldValueNull( 1); }

        public static string FieldNameCountryDesc { get { return "CountryDesc"; } }
    }

}
