/*
 * Wraps one C1DataRow of the Exer_UOMDistance table, mapping an int key to ordinal 0 and a string
 * description to ordinal 1, with null handling and static column names. Obj returns null unless
 * the row is non-null and passes the Exer_UOMDistance rowset check. All members read and write the
 * one wrapped row.
 */
namespace lanlanex.DataObjects
{
    public class Exer_UOMDistanceRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Wraps with no checks, unlike Obj.
        /// </summary>
        internal Exer_UOMDistanceRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// The table name passed to CheckFullRowsetName must match the string returned by
        /// TableName, or no row would ever be accepted.
        /// </summary>
        public static Exer_UOMDistanceRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_UOMDistance")))
            {
                return new Exer_UOMDistanceRow(a);
            }
            return null;
        }
        
        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }
        
        new public static string TableName
        {
            get
            {
                return "Exer_UOMDistance";
            }
        }
        
        public int UOMKey
        {
            get
            {
                // Unboxes field 0 to int; a value of another type throws InvalidCastException.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsUOMKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetUOMKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameUOMKey
        {
            get
            {
                // Names the column found at ordinal 0.
                return "UOMKey";
            }
        }
        
        public string UOMDesc
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsUOMDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetUOMDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameUOMDesc
        {
            get
            {
                return "UOMDesc";
            }
        }
    }
}
