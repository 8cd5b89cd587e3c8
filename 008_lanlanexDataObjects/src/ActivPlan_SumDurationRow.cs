/*
 * Wraps one C1DataRow of the ActivPlan_SumDuration rowset in typed accessors. Each of its four
 * columns is read and written by fixed position, 0 to 3, and has a null test, a null setter and a
 * static string with its column name. Obj checks the rowset name before it wraps a row.
 * GetActivityPlanTimingRow follows a named relation up to the parent ActivityPlanTimingRow.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class ActivPlan_SumDurationRow {
        private C1DataRow _c1DataRow;
        internal ActivPlan_SumDurationRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static ActivPlan_SumDurationRow Obj(C1DataRow c1DataRow) {
            // A null row, or a row from any other rowset, gives null rather than a wrapper, so
            // callers must test the result.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "ActivPlan_SumDuration") == false)
                return null;
            else
                return new ActivPlan_SumDurationRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ActivPlan_SumDuration"; } }
        public int ActivityPlanTimingKey {
            // The cast unboxes, so the stored value must be exactly an int; a boxed long or
            // decimal would throw InvalidCastException.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsActivityPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetActivityPlanTimingKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameActivityPlanTimingKey { get { return "ActivityPlanTimingKey"; } }
        public int DayNbr {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsDayNbrNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetDayNbrNull() {_c1DataRow.SetFieldValueNull(1);}
        public static string FieldNameDayNbr { get { return "DayNbr"; } }
        public int Sum_Duration {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); } }
            
        public bool IsSum_DurationNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetSum_DurationNull() {_c1DataRow.SetFieldValueNull(2);}
        /// <summary>
        /// The column name has a space where the property has an underscore, so look-ups by name
        /// must use this string.
        /// </summary>
        public static string FieldNameSum_Duration { get { return "Sum Duration"; } }
        public double Hr_Duration {
            get { return (double)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); } }
            
        public bool IsHr_DurationNull() { return _c1DataRow.IsFieldValueNull(3); }
        public void SetHr_DurationNull() {_c1DataRow.SetFieldValueNull(3);}
        public static string FieldNameHr_Duration { get { return "Hr Duration"; } }
        public ActivityPlanTimingRow GetActivityPlanTimingRow() {
            C1DataRow thisLink = _c1DataRow.GetParentRow("ActivityPlanTiming - ActivPlan_SumDuration");
            // No parent row gives null; otherwise the internal constructor wraps the row without
            // Obj's rowset check.
            return thisLink != null? new ActivityPlanTimingRow(thisLink): null;
        }
    }
}
