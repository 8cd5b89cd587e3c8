/*
 * Gives typed access to a row of the ActivPlan_WeekFrequency rowset: WeekFrequencyKey at position
 * 0 and WeekFrequencyDesc at position 1, each with a getter, a setter, a null test, a null setter
 * and a static column name.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class ActivPlan_WeekFrequencyRow {
        private C1DataRow _c1DataRow;
        internal ActivPlan_WeekFrequencyRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static ActivPlan_WeekFrequencyRow Obj(C1DataRow c1DataRow) {
            // The constructor is internal, so code outside the assembly can only get a wrapper
            // through this rowset-name check.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "ActivPlan_WeekFrequency") == false)
                return null;
            else
                return new ActivPlan_WeekFrequencyRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ActivPlan_WeekFrequency"; } }
        public int WeekFrequencyKey {
            // This is an unboxing cast: the stored value must be exactly an int, or
            // InvalidCastException is thrown.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsWeekFrequencyKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetWeekFrequencyKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }
        public string WeekFrequencyDesc {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsWeekFrequencyDescNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetWeekFrequencyDescNull() {_c1DataRow.SetFieldValueNull(1);}
        /// <summary>
        /// Returns the column name, for code that reaches fields by name rather than by position.
        /// </summary>
        public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }
    }
}
