/*
 * Gives typed access to one C1DataRow of the Exer_UOMType table: an int key at ordinal 0 and a
 * string description at ordinal 1, each with a null test, a null setter and a column-name string.
 * Obj validates the row before wrapping it and returns null if the row is null or belongs to
 * another table.
 */
namespace lanlanex.DataObjects
{
    public class Exer_UOMTypeRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Unchecked wrap; Obj adds the null and table tests.
        /// </summary>
        internal Exer_UOMTypeRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null for a null row or a row of another rowset, so the caller must check the
        /// result before use.
        /// </summary>
        public static Exer_UOMTypeRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_UOMType")))
            {
                return new Exer_UOMTypeRow(a);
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
                return "Exer_UOMType";
            }
        }
        
        public int UOMTypeKey
        {
            get
            {
                // The unboxing cast throws InvalidCastException if field 0 holds any type other
                // than int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                // Boxes the int into field 0 of the wrapped row.
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsUOMTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetUOMTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameUOMTypeKey
        {
            get
            {
                return "UOMTypeKey";
            }
        }
        
        public string UOMTypeDesc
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
        
        public bool IsUOMTypeDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetUOMTypeDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameUOMTypeDesc
        {
            get
            {
                return "UOMTypeDesc";
            }
        }
    }
}
