/*
 * Gives typed access to one C1DataRow of the Exer_Equip table: an int key at ordinal 0 and a
 * string description at ordinal 1, each with a null test, a null setter and a static column-name
 * string. Obj checks the row before wrapping it, and every property reads or writes the shared row
 * directly.
 */
namespace lanlanex.DataObjects
{
    public class Exer_EquipRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Wraps without checks; only Obj tests for null and for the Exer_Equip table.
        /// </summary>
        internal Exer_EquipRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Gives null instead of throwing when the row is null or belongs to another rowset, so the
        /// caller decides how to handle a mismatch.
        /// </summary>
        public static Exer_EquipRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_Equip")))
            {
                return new Exer_EquipRow(a);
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
                return "Exer_Equip";
            }
        }
        
        public int EquipmentKey
        {
            get
            {
                // Unboxing to int throws InvalidCastException if field 0 holds any other type.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                // The int is boxed and stored in field 0 of the wrapped row, so the change is seen
                // by anyone holding that row.
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsEquipmentKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetEquipmentKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameEquipmentKey
        {
            get
            {
                return "EquipmentKey";
            }
        }
        
        public string EquipmentDesc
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
        
        public bool IsEquipmentDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetEquipmentDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameEquipmentDesc
        {
            get
            {
                return "EquipmentDesc";
            }
        }
    }
}
