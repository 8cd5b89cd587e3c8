/*
 * Wraps one C1DataRow of the Exer_MuscleGroup table, exposing an int key at ordinal 0 and a string
 * name at ordinal 1, each with null handling and a static column-name string. Obj is the checked
 * entry point and returns null unless the row belongs to Exer_MuscleGroup. Every member works on
 * the single wrapped row.
 */
namespace lanlanex.DataObjects
{
    public class Exer_MuscleGroupRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Performs no validation; use Obj when the row's table is not known in advance.
        /// </summary>
        internal Exer_MuscleGroupRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null for a null row or one from another rowset, so the result needs a null test
        /// before use.
        /// </summary>
        public static Exer_MuscleGroupRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_MuscleGroup")))
            {
                return new Exer_MuscleGroupRow(a);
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
                return "Exer_MuscleGroup";
            }
        }
        
        public int MuscleGroupKey
        {
            get
            {
                // Unboxes field 0; any stored type other than int raises InvalidCastException.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsMuscleGroupKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetMuscleGroupKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameMuscleGroupKey
        {
            get
            {
                return "MuscleGroupKey";
            }
        }
        
        public string MuscleGroupName
        {
            get
            {
                // A reference cast that lets a string through unchanged and throws
                // InvalidCastException for any other type.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsMuscleGroupNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetMuscleGroupNameNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameMuscleGroupName
        {
            get
            {
                return "MuscleGroupName";
            }
        }
    }
}
