/*
 * Wraps one C1DataRow of the Exer_MovementType table in a typed view with an int key at ordinal 0
 * and a string description at ordinal 1. Callers get a wrapper through Obj, which returns null for
 * a null row or a row of another table. All reads and writes go to the wrapped row.
 */
namespace lanlanex.DataObjects
{
    public class Exer_MovementTypeRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Stores the row as given with no checks; Obj is the checked path.
        /// </summary>
        internal Exer_MovementTypeRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// A null argument short-circuits the condition before CheckFullRowsetName is called on it,
        /// so the check never runs against a null reference.
        /// </summary>
        public static Exer_MovementTypeRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_MovementType")))
            {
                return new Exer_MovementTypeRow(a);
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
                return "Exer_MovementType";
            }
        }
        
        public int MovementTypeKey
        {
            get
            {
                // The cast unboxes field 0 and fails with InvalidCastException unless it holds a
                // boxed int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsMovementTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetMovementTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameMovementTypeKey
        {
            get
            {
                // Returns the column name that matches ordinal 0 above, for code that looks up the
                // column by name.
                return "MovementTypeKey";
            }
        }
        
        public string MovementTypeDesc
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
        
        public bool IsMovementTypeDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetMovementTypeDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameMovementTypeDesc
        {
            get
            {
                return "MovementTypeDesc";
            }
        }
    }
}
