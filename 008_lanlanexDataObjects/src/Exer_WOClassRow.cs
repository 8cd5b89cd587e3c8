/*
 * Wraps one C1DataRow of the Exer_WOClass table, mapping an int key to ordinal 0 and a string
 * description to ordinal 1, each with null handling and a static column-name string. Obj returns a
 * wrapper only for a non-null row that passes the Exer_WOClass rowset check, and every member
 * works on that row.
 */
namespace lanlanex.DataObjects
{
    public class Exer_WOClassRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Wraps the row as given; Obj is the checked entry point.
        /// </summary>
        internal Exer_WOClassRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null for a null argument or a row of another table.
        /// </summary>
        public static Exer_WOClassRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_WOClass")))
            {
                return new Exer_WOClassRow(a);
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
                return "Exer_WOClass";
            }
        }
        
        public int WorkoutClassKey
        {
            get
            {
                // The unboxing cast throws InvalidCastException unless field 0 holds a boxed int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsWorkoutClassKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetWorkoutClassKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameWorkoutClassKey
        {
            get
            {
                return "WorkoutClassKey";
            }
        }
        
        public string WorkoutClassDesc
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                // Stores the string in field 1; the wrapper keeps no copy of it.
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsWorkoutClassDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetWorkoutClassDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameWorkoutClassDesc
        {
            get
            {
                return "WorkoutClassDesc";
            }
        }
    }
}
