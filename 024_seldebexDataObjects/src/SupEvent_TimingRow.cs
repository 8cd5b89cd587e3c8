/*
 * Exposes one SupEvent_Timing row in a C1DataRow as four typed columns: its own timing key, a
 * plan-day key, a timing label, and a supplement event key at ordinal 3. Obj guards construction
 * by rowset name. GetSupplementEventsRow follows the relation "SupplementEvents - SupEvent_Timing"
 * up to the parent event. SupplementEventKey is the last field here, unlike the cost and info
 * wrappers, which put it first.
 */
namespace seldebex.DataObjects
{
    public class SupEvent_TimingRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupEvent_TimingRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        public static SupEvent_TimingRow Obj(C1.Data.C1DataRow aRow)
        {
            // Null or foreign rows yield null; only rows from SupEvent_Timing are wrapped.
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "SupEvent_Timing") 
                        == false)))
            {
                return null;
            }
            return new SupEvent_TimingRow(aRow);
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
                return "SupEvent_Timing";
            }
        }
        
        public int SupplementPlanTimingKey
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
        
        public bool IsSupplementPlanTimingKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetSupplementPlanTimingKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameSupplementPlanTimingKey
        {
            get
            {
                return "SupplementPlanTimingKey";
            }
        }
        
        public int SupplementPlanDayKey
        {
            get
            {
                // SupplementPlanDayKey is stored as a plain int, and no navigation to a
                // SupEvent_PlanDay row is defined here.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsSupplementPlanDayKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetSupplementPlanDayKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameSupplementPlanDayKey
        {
            get
            {
                return "SupplementPlanDayKey";
            }
        }
        
        public string Supplement_Timing
        {
            get
            {
                // The column name is "Supplement Timing" with a space, while the property uses an
                // underscore.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsSupplement_TimingNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetSupplement_TimingNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameSupplement_Timing
        {
            get
            {
                return "Supplement Timing";
            }
        }
        
        public int SupplementEventKey
        {
            get
            {
                // The key is at ordinal 3 here, not at 0 as in SupEvent_EventCost; test
                // IsSupplementEventKeyNull before reading.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsSupplementEventKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetSupplementEventKeyNull()
        {
            // Clearing the key sets the field to null, so reads should then go through
            // IsSupplementEventKeyNull.
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameSupplementEventKey
        {
            get
            {
                return "SupplementEventKey";
            }
        }
        
        public SupplementEventsRow GetSupplementEventsRow()
        {
            // The parent is found through the named relation. When none exists the method returns
            // null; otherwise it wraps the parent with the SupplementEventsRow constructor
            // directly rather than through an Obj-style factory.
            C1.Data.C1DataRow c1DataRow = this._c1DataRow.GetParentRow("SupplementEvents - SupEvent_Timing");
            if ((c1DataRow == null))
            {
                return null;
            }
            return new SupplementEventsRow(c1DataRow);
        }
    }
}
