/*
 * Wraps one C1DataRow of the Exer_UOMclass table, mapping an int key and a string description by
 * ordinal, and also walks two named relations down to child rows. Each Get...Rows method asks the
 * row for its children under a relation name and wraps each child in the matching row class. Each
 * relation name appears twice, once as a literal in the Get method and once in a static property,
 * and the two must stay equal. The Exer_UOMdistance_InfoRow class uses the same relation name to
 * go back up to this parent.
 */
namespace lanlanex.DataObjects
{
    public class Exer_UOMclassRow
    {
        
        private C1.Data.C1DataRow _c1DataRow;
        
        /// <summary>
        /// Wraps without checks; Obj tests for null and for the Exer_UOMclass table.
        /// </summary>
        internal Exer_UOMclassRow(C1.Data.C1DataRow a)
        {
            this._c1DataRow = a;
        }
        
        /// <summary>
        /// Returns null when the row is null or the rowset name check fails.
        /// </summary>
        public static Exer_UOMclassRow Obj(C1.Data.C1DataRow a)
        {
            if (((a != null) 
                        && a.CheckFullRowsetName("", "Exer_UOMclass")))
            {
                return new Exer_UOMclassRow(a);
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
                return "Exer_UOMclass";
            }
        }
        
        public int UOMClassKey
        {
            get
            {
                // Unboxing field 0 throws InvalidCastException if it holds anything but a boxed
                // int.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsUOMClassKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetUOMClassKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameUOMClassKey
        {
            get
            {
                return "UOMClassKey";
            }
        }
        
        public string UOMClassDesc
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
        
        public bool IsUOMClassDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetUOMClassDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameUOMClassDesc
        {
            get
            {
                return "UOMClassDesc";
            }
        }
        
        public Exer_Athlete_InfoRow[] GetExer_Athlete_InfoRows()
        {
            // Looks up this row's children through the named relation; the literal must match
            // RelationNameExer_UOMclass___Exer_Athlete_Info below.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows(@"Exer_UOMclass - Exer_Athlete_Info");
            int count = rows.Length;
            // The array is sized to the child count, so a row with no children gives an empty
            // array rather than null.
            Exer_Athlete_InfoRow[] list = new Exer_Athlete_InfoRow[((uint)(count))];
            for (int idx = 0; (idx < count); idx = (idx + 1))
            {
                // Children are wrapped by the constructor directly, without the check Obj would
                // make, and they keep the order GetChildRows returned them in.
                list[idx] = new Exer_Athlete_InfoRow(rows[idx]);
            }
            return list;
        }
        
        public static string RelationNameExer_UOMclass___Exer_Athlete_Info
        {
            get
            {
                return "Exer_UOMclass - Exer_Athlete_Info";
            }
        }
        
        public Exer_UOMdistance_InfoRow[] GetExer_UOMdistance_InfoRows()
        {
            // Finds the child rows through the relation whose name Exer_UOMdistance_InfoRow also
            // uses to reach its parent.
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows(@"Exer_UOMclass - Exer_UOMdistance_Info");
            int count = rows.Length;
            Exer_UOMdistance_InfoRow[] list = new Exer_UOMdistance_InfoRow[((uint)(count))];
            for (int idx = 0; (idx < count); idx = (idx + 1))
            {
                // Each child is wrapped directly, so the returned array has one wrapper per child
                // row, in the order the library returned them.
                list[idx] = new Exer_UOMdistance_InfoRow(rows[idx]);
            }
            return list;
        }
        
        public static string RelationNameExer_UOMclass___Exer_UOMdistance_Info
        {
            get
            {
                // Must equal the literal passed to GetChildRows above; changing one without the
                // other breaks the lookup.
                return "Exer_UOMclass - Exer_UOMdistance_Info";
            }
        }
    }
}
