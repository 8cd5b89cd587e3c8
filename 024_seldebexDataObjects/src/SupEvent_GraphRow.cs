/*
 * Maps the ten columns of the SupEvent_Graph rowset, ordinals 0 through 9, onto typed properties
 * of a wrapped C1DataRow: three integer keys, names and descriptions, an intake date and a summed
 * serving amount. Each column follows one pattern of getter, setter, null test, null setter and
 * static column name, and each access goes by ordinal. Obj is the checked entry point, while the
 * internal constructor wraps a row without checking. No relation navigation is defined, so the
 * keys are plain stored values here.
 */
namespace seldebex.DataObjects
{
    public class SupEvent_GraphRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupEvent_GraphRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        /// <summary>
        /// A rowset mismatch returns null rather than throwing, so callers must test the result
        /// before using it.
        /// </summary>
        public static SupEvent_GraphRow Obj(C1.Data.C1DataRow aRow)
        {
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "SupEvent_Graph") 
                        == false)))
            {
                return null;
            }
            return new SupEvent_GraphRow(aRow);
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
                return "SupEvent_Graph";
            }
        }
        
        public int SupplementEventKey
        {
            get
            {
                // Reads by position: if the rowset's columns were reordered, ordinal 0 would point
                // at another field, and the int cast would either throw or return the wrong key.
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
        
        public int SupplementKey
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
        
        public bool IsSupplementKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetSupplementKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameSupplementKey
        {
            get
            {
                return "SupplementKey";
            }
        }
        
        public int DrugKey
        {
            get
            {
                // DrugKey at ordinal 2 pairs with DrugName at ordinal 9; they are separate
                // columns, and setting one does not update the other.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsDrugKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetDrugKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameDrugKey
        {
            get
            {
                return "DrugKey";
            }
        }
        
        public string AthleteName
        {
            get
            {
                // AthleteName shares its column name with SupEvent_GraphCost but sits at ordinal 3
                // here instead of 2.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsAthleteNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetAthleteNameNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameAthleteName
        {
            get
            {
                return "AthleteName";
            }
        }
        
        public System.DateTime SupplementIntakeDate
        {
            get
            {
                // Reads into DateTime, which has no null value, so check a possibly missing intake
                // date with IsSupplementIntakeDateNull first.
                return ((System.DateTime)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsSupplementIntakeDateNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetSupplementIntakeDateNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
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
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsEventStatusDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetEventStatusDescNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameEventStatusDesc
        {
            get
            {
                return "EventStatusDesc";
            }
        }
        
        public string SupplementPlanName
        {
            get
            {
                // SupplementPlanName is at ordinal 6 here, whereas SupEvent_Event_Info keeps it at
                // ordinal 4.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsSupplementPlanNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        public void SetSupplementPlanNameNull()
        {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameSupplementPlanName
        {
            get
            {
                return "SupplementPlanName";
            }
        }
        
        public string UOMDesc
        {
            get
            {
                // String columns use a reference cast, so a non-string value stored in the field
                // would throw InvalidCastException on read.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(7)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(7, value);
            }
        }
        
        public bool IsUOMDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(7);
        }
        
        public void SetUOMDescNull()
        {
            this._c1DataRow.SetFieldValueNull(7);
        }
        
        public static string FieldNameUOMDesc
        {
            get
            {
                return "UOMDesc";
            }
        }
        
        public int Sum_ServingAmount
        {
            get
            {
                // The summed amount is read as int, so the column must deliver a boxed Int32; a
                // sum that arrives as a wider type fails the cast. For example, a boxed 12 of type
                // int reads as 12, while a boxed 12L throws InvalidCastException.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(8)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(8, value);
            }
        }
        
        /// <summary>
        /// Reports whether ordinal 8 is null; call it before the getter, which has no null path of
        /// its own.
        /// </summary>
        public bool IsSum_ServingAmountNull()
        {
            return this._c1DataRow.IsFieldValueNull(8);
        }
        
        public void SetSum_ServingAmountNull()
        {
            // Null is distinct from 0 here: after this call IsSum_ServingAmountNull returns true,
            // while setting the property to 0 stores a real zero.
            this._c1DataRow.SetFieldValueNull(8);
        }
        
        public static string FieldNameSum_ServingAmount
        {
            get
            {
                return "Sum_ServingAmount";
            }
        }
        
        public string DrugName
        {
            get
            {
                // This is the last ordinal, 9; a field added after it would take ordinal 10 and
                // would not shift any existing index.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(9)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(9, value);
            }
        }
        
        public bool IsDrugNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(9);
        }
        
        public void SetDrugNameNull()
        {
            this._c1DataRow.SetFieldValueNull(9);
        }
        
        public static string FieldNameDrugName
        {
            get
            {
                // This column name matches its property name exactly, as does every column name in
                // this rowset.
                return "DrugName";
            }
        }
    }
}
