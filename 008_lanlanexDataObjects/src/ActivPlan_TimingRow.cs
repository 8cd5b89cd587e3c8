/*
 * Gives a typed view of one row of the ActivPlan_Timing rowset: an int key at position 0 and a
 * string description at position 1, each with a null test, a null setter and its column name as a
 * static string.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class ActivPlan_TimingRow {
        private C1DataRow _c1DataRow;
        internal ActivPlan_TimingRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static ActivPlan_TimingRow Obj(C1DataRow c1DataRow) {
            // A wrapper is made only for a non-null row whose rowset name matches; otherwise the
            // caller gets null.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "ActivPlan_Timing") == false)
                return null;
            else
                return new ActivPlan_TimingRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ActivPlan_Timing"; } }
        public int ActivityTimingKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsActivityTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetActivityTimingKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameActivityTimingKey { get { return "ActivityTimingKey"; } }
        public string ActivityTimingDesc {
            // Test IsActivityTimingDescNull before reading a column that may hold null.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsActivityTimingDescNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetActivityTimingDescNull() {_c1DataRow.SetFieldValueNull(1);}
        public static string FieldNameActivityTimingDesc { get { return "ActivityTimingDesc"; } }
    }
}
