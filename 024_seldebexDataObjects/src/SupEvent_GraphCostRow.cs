/*
 * Exposes one row of the SupEvent_GraphCost rowset as typed properties over a wrapped C1DataRow:
 * two integer keys, a name, a date range and a cost, at ordinals 0 through 5. Obj validates the
 * row's rowset name before wrapping, and the Row property returns the same C1DataRow so callers
 * can work with the library directly. Unlike the event-cost and event-info wrappers, this one has
 * no parent-row navigation, so following TestGroupSubjectKey or SupplementEventKey to other rows
 * is left to the caller.
 */
namespace seldebex.DataObjects
{
    public class SupEvent_GraphCostRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupEvent_GraphCostRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        /// <summary>
        /// Returns null for a null row or for a row from any other rowset; only a row that passes
        /// the name check is wrapped.
        /// </summary>
        public static SupEvent_GraphCostRow Obj(C1.Data.C1DataRow aRow)
        {
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "SupEvent_GraphCost") 
                        == false)))
            {
                return null;
            }
            return new SupEvent_GraphCostRow(aRow);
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
                return "SupEvent_GraphCost";
            }
        }
        
        public int TestGroupSubjectKey
        {
            get
            {
                // Ordinal 0 here is TestGroupSubjectKey, so SupplementEventKey sits at 1, one
                // position later than in SupEvent_EventCost and SupEvent_Event_Info.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsTestGroupSubjectKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetTestGroupSubjectKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameTestGroupSubjectKey
        {
            get
            {
                return "TestGroupSubjectKey";
            }
        }
        
        public int SupplementEventKey
        {
            get
            {
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsSupplementEventKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetSupplementEventKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameSupplementEventKey
        {
            get
            {
                return "SupplementEventKey";
            }
        }
        
        public string AthleteName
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
        
        public bool IsAthleteNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetAthleteNameNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameAthleteName
        {
            get
            {
                return "AthleteName";
            }
        }
        
        public System.DateTime Date_From
        {
            get
            {
                // Date_From and Date_To are independent columns; neither setter checks that the
                // start falls before the end.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsDate_FromNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetDate_FromNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameDate_From
        {
            get
            {
                // The column names are "Date From" and "Date To" with spaces, so name-based
                // lookups must use these strings, not the property names.
                return "Date From";
            }
        }
        
        public System.DateTime Date_To
        {
            get
            {
                // Like Date_From, this reads into a non-nullable DateTime; test IsDate_ToNull
                // before reading a row whose end date may be missing.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsDate_ToNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetDate_ToNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameDate_To
        {
            get
            {
                return "Date To";
            }
        }
        
        public double Supplement_Cost
        {
            get
            {
                // The cost is read as double, so the column must hold a boxed double; a boxed
                // float or decimal would make this cast throw InvalidCastException.
                return ((double)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsSupplement_CostNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetSupplement_CostNull()
        {
            // Clearing the cost marks it null rather than zero, so IsSupplement_CostNull can tell
            // an unset cost apart from a cost of 0.
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameSupplement_Cost
        {
            get
            {
                return "Supplement Cost";
            }
        }
    }
}
