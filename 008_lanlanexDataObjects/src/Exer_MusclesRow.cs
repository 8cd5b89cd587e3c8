/*
 * Wraps one C1DataRow of the Exer_Muscles table and exposes its five columns by ordinal: an int
 * key, two string descriptions, an int muscle group key and a string. Obj gives a wrapper only for
 * a non-null row that passes the Exer_Muscles rowset check. Each column has a typed getter and
 * setter, an Is...Null test, a Set...Null method and a static name string. The ordinals 0 to 4
 * must follow the rowset's column order, or every property reads and writes the wrong column.
 */
namespace lanlanex.DataObjects
{
    public class Exer_MusclesRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Keeps the row without testing it; Obj is the path that checks for null and for the table
        /// name.
        /// </summary>
        internal Exer_MusclesRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null rather than a wrapper when the row is null or comes from another rowset.
        /// </summary>
        public static Exer_MusclesRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_Muscles")))
            {
                return new Exer_MusclesRow(a);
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
                return "Exer_Muscles";
            }
        }
        
        public int MuscleKey
        {
            get
            {
                // Unboxing field 0 throws InvalidCastException when the stored value is not a
                // boxed int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsMuscleKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetMuscleKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameMuscleKey
        {
            get
            {
                return "MuscleKey";
            }
        }
        
        public string MuscleDesc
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
        
        public bool IsMuscleDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetMuscleDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameMuscleDesc
        {
            get
            {
                return "MuscleDesc";
            }
        }
        
        public string LatinDesc
        {
            get
            {
                // Field 2 is cast to string, so a non-string value throws InvalidCastException.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsLatinDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetLatinDescNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameLatinDesc
        {
            get
            {
                return "LatinDesc";
            }
        }
        
        /// <summary>
        /// Holds an int under the same column name as the key of Exer_MuscleGroup, but this class
        /// has no method that fetches the matching Exer_MuscleGroup row.
        /// </summary>
        public int MuscleGroupKey
        {
            get
            {
                // Ordinal 3 is unboxed to int, so this throws unless that field holds a boxed int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsMuscleGroupKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetMuscleGroupKeyNull()
        {
            // Marks ordinal 3 as null in the wrapped row; afterwards IsMuscleGroupKeyNull reports
            // true for that field.
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameMuscleGroupKey
        {
            get
            {
                return "MuscleGroupKey";
            }
        }
        
        public string Muscle
        {
            get
            {
                // Reads ordinal 4, the last column this wrapper maps; any further columns in the
                // rowset are not exposed here.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsMuscleNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetMuscleNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameMuscle
        {
            get
            {
                return "Muscle";
            }
        }
    }
}
