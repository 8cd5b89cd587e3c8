/*
 * Wraps a C1DataRow from the SupEvent_ItemCost rowset and exposes its two fields, an integer key
 * at ordinal 0 and a float cost at ordinal 1. Obj validates the rowset name before wrapping, and
 * no parent relation is followed.
 */
namespace seldebex.DataObjects
{
    public class SupEvent_ItemCostRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupEvent_ItemCostRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        public static SupEvent_ItemCostRow Obj(C1.Data.C1DataRow aRow)
        {
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "SupEvent_ItemCost") 
                        == false)))
            {
                return null;
            }
            return new SupEvent_ItemCostRow(aRow);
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
                return "SupEvent_ItemCost";
            }
        }
        
        public int SupplementKey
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
        
        public bool IsSupplementKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetSupplementKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameSupplementKey
        {
            get
            {
                return "SupplementKey";
            }
        }
        
        public float Item_Cost
        {
            get
            {
                // The cast to float needs the field to hold a boxed Single exactly; a boxed double
                // such as 2.5d throws InvalidCastException, even though the value would fit. This
                // differs from SupEvent_EventCost, whose cost is read as double.
                return ((float)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsItem_CostNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetItem_CostNull()
        {
            // Stores null rather than 0, so an unset cost stays distinguishable through
            // IsItem_CostNull.
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameItem_Cost
        {
            get
            {
                // The column name is "Item Cost" with a space, unlike the property name.
                return "Item Cost";
            }
        }
    }
}
