/*
 * Wraps a C1DataRow from the supEvent_supplement rowset and exposes eight columns at ordinals 0
 * through 7: two leading keys, a float dose, four descriptive strings and a trailing
 * SupplementKey. Each column gets a typed property, a null test, a null setter and a static column
 * name, all addressed by ordinal. Obj is the checked constructor. GetSupplementEventTimingRow
 * climbs the relation "SupplementEventTiming - supEvent_supplement" to the parent timing row.
 */
namespace seldebex.DataObjects
{
    public class supEvent_supplementRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal supEvent_supplementRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        public static supEvent_supplementRow Obj(C1.Data.C1DataRow aRow)
        {
            // Passes the lower-case spelling that TableName also returns; a null row returns null
            // before this check runs.
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "supEvent_supplement") 
                        == false)))
            {
                return null;
            }
            return new supEvent_supplementRow(aRow);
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
                return "supEvent_supplement";
            }
        }
        
        public int SupplementPlanSupKey
        {
            get
            {
                // Ordinal 0 is SupplementPlanSupKey; SupplementKey is kept at the far end, at
                // ordinal 7.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsSupplementPlanSupKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetSupplementPlanSupKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameSupplementPlanSupKey
        {
            get
            {
                return "SupplementPlanSupKey";
            }
        }
        
        public int SupplementEventTimingKey
        {
            get
            {
                // SupplementEventTimingKey is an int at ordinal 1; GetSupplementEventTimingRow
                // finds the parent by relation name, not by reading this value.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(1)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsSupplementEventTimingKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetSupplementEventTimingKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameSupplementEventTimingKey
        {
            get
            {
                return "SupplementEventTimingKey";
            }
        }
        
        public float Dose
        {
            get
            {
                // The cast to float needs the field to hold a boxed Single. A boxed 0.5f reads as
                // 0.5, while a boxed 0.5d makes this cast throw InvalidCastException.
                return ((float)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsDoseNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetDoseNull()
        {
            // A null dose is distinct from a dose of 0; after this call IsDoseNull returns true.
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameDose
        {
            get
            {
                return "Dose";
            }
        }
        
        public string SupplementMethodDesc
        {
            get
            {
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsSupplementMethodDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetSupplementMethodDescNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameSupplementMethodDesc
        {
            get
            {
                return "SupplementMethodDesc";
            }
        }
        
        public string SupplementName
        {
            get
            {
                // SupplementName at ordinal 4 and Supplement at ordinal 6 are separate string
                // columns, and setting one leaves the other as it was.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsSupplementNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetSupplementNameNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameSupplementName
        {
            get
            {
                return "SupplementName";
            }
        }
        
        public string UOMDesc
        {
            get
            {
                // String fields use a reference cast, so a non-string value at ordinal 5 would
                // throw InvalidCastException; detect a null field with IsUOMDescNull.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsUOMDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetUOMDescNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameUOMDesc
        {
            get
            {
                return "UOMDesc";
            }
        }
        
        public string Supplement
        {
            get
            {
                // Reads ordinal 6, between UOMDesc and SupplementKey; check IsSupplementNull
                // before reading.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsSupplementNull()
        {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        public void SetSupplementNull()
        {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameSupplement
        {
            get
            {
                return "Supplement";
            }
        }
        
        public int SupplementKey
        {
            get
            {
                // This is the last ordinal. A column added after it would not move any existing
                // index, but one inserted earlier shifts this and every later ordinal.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        public bool IsSupplementKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(7);
        }
        
        public void SetSupplementKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        public static string FieldNameSupplementKey
        {
            get
            {
                return "SupplementKey";
            }
        }
        
        public SupplementEventTimingRow GetSupplementEventTimingRow()
        {
            // Returns null when the row has no parent under this relation; a found parent is
            // wrapped by the SupplementEventTimingRow constructor rather than through an Obj-style
            // factory.
            C1.Data.C1DataRow c1DataRow = this._c1DataRow.GetParentRow("SupplementEventTiming - supEvent_supplement");
            if ((c1DataRow == null))
            {
                return null;
            }
            return new SupplementEventTimingRow(c1DataRow);
        }
    }
}
