/*
 * Gives typed access to one row of the SupEvent_Event_Info rowset held in a C1DataRow, with six
 * columns read and written at ordinals 0 through 5. Each column has the same four members: a typed
 * getter and setter, an IsNull test, a SetNull call and a static column-name string. Obj is the
 * checked entry point and returns null for a missing or foreign row. GetSupplementEventsRow walks
 * the SupplementEvents relation up to the parent event row. Inserting a column earlier in the
 * rowset would shift every later ordinal used here.
 */
namespace seldebex.DataObjects
{
    public class SupEvent_Event_InfoRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupEvent_Event_InfoRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        /// <summary>
        /// A null row short-circuits the OR before CheckFullRowsetName is called, so that call is
        /// never made on null.
        /// </summary>
        public static SupEvent_Event_InfoRow Obj(C1.Data.C1DataRow aRow)
        {
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "SupEvent_Event_Info") 
                        == false)))
            {
                return null;
            }
            return new SupEvent_Event_InfoRow(aRow);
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
                return "SupEvent_Event_Info";
            }
        }
        
        public int SupplementEventKey
        {
            get
            {
                // The key is read as an int by position; when the field may be null, call
                // IsSupplementEventKeyNull first rather than relying on this getter.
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
        
        public System.DateTime SupplementIntakeDate
        {
            get
            {
                // DateTime is a value type, so this property cannot represent a null field; test
                // IsSupplementIntakeDateNull before reading.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsSupplementIntakeDateNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetSupplementIntakeDateNull()
        {
            // Clears the field to null, which is the only way in this class to store no date,
            // since the setter always writes a concrete DateTime.
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameSupplementIntakeDate
        {
            get
            {
                return "SupplementIntakeDate";
            }
        }
        
        public string EventStatusDesc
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
        
        public bool IsEventStatusDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetEventStatusDescNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameEventStatusDesc
        {
            get
            {
                return "EventStatusDesc";
            }
        }
        
        public int DayNbr
        {
            get
            {
                // DayNbr sits at ordinal 3 in this rowset but at ordinal 4 in SupEvent_PlanDay, so
                // the index cannot be copied between wrappers.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsDayNbrNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetDayNbrNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameDayNbr
        {
            get
            {
                return "DayNbr";
            }
        }
        
        public string SupplementPlanName
        {
            get
            {
                // A string reference could hold null, but reads still go through
                // GetFieldValueNotNull, so IsSupplementPlanNameNull is the way to detect a null
                // field.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsSupplementPlanNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetSupplementPlanNameNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameSupplementPlanName
        {
            get
            {
                return "SupplementPlanName";
            }
        }
        
        public string Event_Info
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsEvent_InfoNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetEvent_InfoNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameEvent_Info
        {
            get
            {
                // The column name contains a space, unlike the property Event_Info.
                return "Event Info";
            }
        }
        
        public SupplementEventsRow GetSupplementEventsRow()
        {
            // Uses the relation named for this rowset. A missing parent returns null, and a found
            // parent is wrapped directly through the SupplementEventsRow constructor rather than
            // through an Obj-style factory.
            C1.Data.C1DataRow c1DataRow = this._c1DataRow.GetParentRow("SupplementEvents - SupEvent_Event_Info");
            if ((c1DataRow == null))
            {
                return null;
            }
            return new SupplementEventsRow(c1DataRow);
        }
    }
}
