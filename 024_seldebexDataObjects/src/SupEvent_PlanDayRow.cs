/*
 * Gives typed, ordinal-based access to the seven columns of one SupEvent_PlanDay row held in a
 * C1DataRow: two integer keys, two plan-name columns, a day number, and Week and Day strings. Each
 * column offers a getter and setter, a null test, a null setter and a static column-name string.
 * Obj is the checked way to wrap a row. No relation navigation is defined here, so
 * SupplementPlanKey is just a stored value.
 */
namespace seldebex.DataObjects
{
    public class SupEvent_PlanDayRow
    {
        private C1.Data.C1DataRow _c1DataRow;
        
        internal SupEvent_PlanDayRow(C1.Data.C1DataRow aRow)
        {
            this._c1DataRow = aRow;
        }
        
        /// <summary>
        /// Returns null for a null row or for a row from another rowset, which keeps this wrapper
        /// from reading ordinals laid out for a different table.
        /// </summary>
        public static SupEvent_PlanDayRow Obj(C1.Data.C1DataRow aRow)
        {
            if (((aRow == null) 
                        || (aRow.CheckFullRowsetName("", "SupEvent_PlanDay") 
                        == false)))
            {
                return null;
            }
            return new SupEvent_PlanDayRow(aRow);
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
                return "SupEvent_PlanDay";
            }
        }
        
        public int SupplementPlanDayKey
        {
            get
            {
                // Ordinal 0 is the plan-day key; SupEvent_Timing carries a SupplementPlanDayKey of
                // its own at ordinal 1.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsSupplementPlanDayKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetSupplementPlanDayKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameSupplementPlanDayKey
        {
            get
            {
                return "SupplementPlanDayKey";
            }
        }
        
        public int SupplementPlanKey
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
        
        public bool IsSupplementPlanKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetSupplementPlanKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameSupplementPlanKey
        {
            get
            {
                return "SupplementPlanKey";
            }
        }
        
        public string Supplement_Plan_Name
        {
            get
            {
                // Supplement_Plan_Name (ordinal 2, column "Supplement Plan Name") and
                // SupplementPlanName (ordinal 3) are two separate columns. Writing one leaves the
                // other unchanged, so a change meant for both must set both.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsSupplement_Plan_NameNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetSupplement_Plan_NameNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameSupplement_Plan_Name
        {
            get
            {
                return "Supplement Plan Name";
            }
        }
        
        public string SupplementPlanName
        {
            get
            {
                // Reads ordinal 3, the column named without spaces. Swapping ordinals 2 and 3
                // would not fail at runtime because both are strings, so the order has to be kept
                // right by hand.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsSupplementPlanNameNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetSupplementPlanNameNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameSupplementPlanName
        {
            get
            {
                return "SupplementPlanName";
            }
        }
        
        public int DayNbr
        {
            get
            {
                // DayNbr is an int at ordinal 4, while Week and Day are strings at ordinals 5 and
                // 6; nothing here keeps them consistent with each other.
                return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsDayNbrNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetDayNbrNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameDayNbr
        {
            get
            {
                return "DayNbr";
            }
        }
        
        public string Week
        {
            get
            {
                // Week is stored and cast as text, not as a number.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(5)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsWeekNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetWeekNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameWeek
        {
            get
            {
                return "Week";
            }
        }
        
        public string Day
        {
            get
            {
                // Uses a reference cast to string; call IsDayNull first to tell a null field apart
                // before reading.
                return ((string)(this._c1DataRow.GetFieldValueNotNull(6)));
            }
            set
            {
                this._c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsDayNull()
        {
            return this._c1DataRow.IsFieldValueNull(6);
        }
        
        public void SetDayNull()
        {
            this._c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameDay
        {
            get
            {
                // This is the last column; its name matches the property exactly, unlike the
                // spaced "Supplement Plan Name".
                return "Day";
            }
        }
    }
}
