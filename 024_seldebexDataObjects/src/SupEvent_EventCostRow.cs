/*
 * Wraps one ComponentOne C1DataRow from the SupEvent_EventCost rowset and exposes its two columns
 * as typed properties, reading and writing them by ordinal position rather than by name. Callers
 * get an instance through Obj, which checks the rowset name first. The Row property hands the
 * underlying row back out, and GetSupplementEventsRow follows a named relation up to the parent
 * row. Ordinals 0 and 1 must match the rowset's column order, since nothing here looks columns up
 * by name.
 */
namespace seldebex.DataObjects
{
    public class SupEvent_EventCostRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupEvent_EventCostRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        /// <summary>
        /// Returns null instead of throwing when the row is null or belongs to another rowset, so a
        /// caller can pass any C1DataRow and test the result; the internal constructor wraps
        /// without this check.
        /// </summary>
        public static SupEvent_EventCostRow Obj(C1.Data.C1DataRow aRow)
        {
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "SupEvent_EventCost") 
                        == false)))
            {
                return null;
            }
            return new SupEvent_EventCostRow(aRow);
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
                return "SupEvent_EventCost";
            }
        }
        
        public int SupplementEventKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsSupplementEventKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetSupplementEventKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameSupplementEventKey
        {
            get
            {
                return "SupplementEventKey";
            }
        }
        
        public double Event_Cost
        {
            get
            {
                // The cast needs the stored value to be a boxed double. The getter has no null
                // branch of its own, so check IsEvent_CostNull before reading.
                return ((double)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsEvent_CostNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetEvent_CostNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameEvent_Cost
        {
            get
            {
                // The column name contains a space, so it differs from the property name
                // Event_Cost.
                return "Event Cost";
            }
        }
        
        public SupplementEventsRow GetSupplementEventsRow()
        {
            // A row with no parent under this relation yields null, which is returned as is rather
            // than wrapped.
            C1.Data.C1DataRow c1DataRow = this._c1DataRow.GetParentRow("SupplementEvents - SupEvent_EventCost");
            if ((c1DataRow == null))
            {
                return null;
            }
            return new SupplementEventsRow(c1DataRow);
        }
    }
}
