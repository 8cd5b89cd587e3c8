/*
 * Wraps one C1DataRow of the Exer_UOMdistance_Info table, mapping an int key, a string description
 * and an int class key by ordinal. GetExer_UOMclassRow climbs the relation named "Exer_UOMclass -
 * Exer_UOMdistance_Info" to the parent row, the same relation Exer_UOMclassRow walks down with
 * GetExer_UOMdistance_InfoRows. Obj is the checked way to wrap a row; all members act on the one
 * wrapped row.
 */
namespace lanlanex.DataObjects
{
    public class Exer_UOMdistance_InfoRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Stores the row without checks.
        /// </summary>
        internal Exer_UOMdistance_InfoRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null for a null row or one from another rowset.
        /// </summary>
        public static Exer_UOMdistance_InfoRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_UOMdistance_Info")))
            {
                return new Exer_UOMdistance_InfoRow(a);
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
                return "Exer_UOMdistance_Info";
            }
        }
        
        public int UOMKey
        {
            get
            {
                // Unboxes field 0; a non-int value throws InvalidCastException.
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
        
        /// <summary>
        /// Holds the class key under the same column name as the key of Exer_UOMclass; the parent
        /// is fetched through the named relation in GetExer_UOMclassRow, not by this property.
        /// </summary>
        public int UOMClassKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsUOMClassKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetUOMClassKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameUOMClassKey
        {
            get
            {
                return "UOMClassKey";
            }
        }
        
        public Exer_UOMclassRow GetExer_UOMclassRow()
        {
            // The relation name must match the one used by Exer_UOMclassRow, or the parent cannot
            // be found.
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow(@"Exer_UOMclass - Exer_UOMdistance_Info");
            if ((row == null))
            {
                // With no parent row the method gives null, so callers must test the result before
                // use.
                return null;
            }
            else
            {
                // The parent is wrapped directly, skipping the table check Obj would make.
                return new Exer_UOMclassRow(row);
            }
        }
    }
}
