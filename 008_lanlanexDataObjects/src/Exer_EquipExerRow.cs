/*
 * Gives typed access to one C1DataRow of the Exer_EquipExer table, so callers read and write its
 * four columns as int and string properties instead of by ordinal. Obj is the public way in: it
 * checks the row and hands back a wrapper or null, while the internal constructor wraps without
 * checking. Each column gets a getter and setter at a fixed ordinal, an Is...Null test, a
 * Set...Null method and a static column-name string. Because access is by position, the ordinals 0
 * to 3 must match the column order of the rowset, or every property reads the wrong column.
 */
namespace lanlanex.DataObjects
{
    public class Exer_EquipExerRow
    {
        
        /// <summary>
        /// The only state: every getter, setter and null method goes straight to this row, so the
        /// wrapper keeps no value of its own.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Wraps without the null and table checks that Obj makes, so it is left internal for code
        /// in this assembly that already knows which table the row comes from.
        /// </summary>
        internal Exer_EquipExerRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null both for a null argument and for a row whose rowset name check against
        /// Exer_EquipExer fails, so callers must test the result for null.
        /// </summary>
        public static Exer_EquipExerRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_EquipExer")))
            {
                return new Exer_EquipExerRow(a);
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
                return "Exer_EquipExer";
            }
        }
        
        public int EquipmentExcerciseKey
        {
            get
            {
                // The object from field 0 is unboxed to int, which throws InvalidCastException if
                // the stored value is not a boxed int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsEquipmentExcerciseKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetEquipmentExcerciseKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameEquipmentExcerciseKey
        {
            get
            {
                return "EquipmentExcerciseKey";
            }
        }
        
        public string Equipment_Exerercise
        {
            get
            {
                // A reference cast: a stored string passes through, and any other type throws
                // InvalidCastException.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsEquipment_ExererciseNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetEquipment_ExererciseNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameEquipment_Exerercise
        {
            get
            {
                // The returned name contains a space and so differs from the property name
                // Equipment_Exerercise; code that addresses the column by name must use this
                // string.
                return "Equipment Exerercise";
            }
        }
        
        public string Equipment
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsEquipmentNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetEquipmentNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameEquipment
        {
            get
            {
                return "Equipment";
            }
        }
        
        public string Exercise
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsExerciseNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetExerciseNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameExercise
        {
            get
            {
                return "Exercise";
            }
        }
    }
}
