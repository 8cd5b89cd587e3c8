/*
 * Wraps a C1DataRow from the SupEvent_Status rowset and exposes an integer key at ordinal 0 and a
 * status description at ordinal 1. Obj checks the rowset name first, and Row hands back the
 * wrapped row.
 */
namespace seldebex.DataObjects
{
    public class SupEvent_StatusRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupEvent_StatusRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        public static SupEvent_StatusRow Obj(C1.Data.C1DataRow aRow)
        {
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "SupEvent_Status") 
                        == false)))
            {
                return null;
            }
            return new SupEvent_StatusRow(aRow);
        }
        
        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }
        
        public static string TableName
        {
            get
            {
                return "SupEvent_Status";
            }
        }
        
        public int EvenStatusKey
        {
            get
            {
                // The property, its null helpers and its column name all spell the key
                // EvenStatusKey, so references to the column must use that spelling. The value is
                // read as an int, so check IsEvenStatusKeyNull first.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsEvenStatusKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetEvenStatusKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameEvenStatusKey
        {
            get
            {
                return "EvenStatusKey";
            }
        }
        
        public string EventStatusDesc
        {
            get
            {
                // The same column name EventStatusDesc appears at ordinal 5 in SupEvent_GraphRow
                // and at ordinal 2 in SupEvent_Event_Info, so the name matches across rowsets but
                // the index does not.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsEventStatusDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetEventStatusDescNull()
        {
            // Sets the description to null, after which IsEventStatusDescNull returns true.
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameEventStatusDesc
        {
            get
            {
                return "EventStatusDesc";
            }
        }
    }
}
