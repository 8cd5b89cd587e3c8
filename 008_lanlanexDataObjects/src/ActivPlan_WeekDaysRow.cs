/*
 * Gives typed access to a row of the ActivPlan_WeekDays rowset: a key and a description, read and
 * written by column position, with Obj as the checked way to get a wrapper from a raw C1DataRow.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class ActivPlan_WeekDaysRow {
        private C1DataRow _c1DataRow;
        internal ActivPlan_WeekDaysRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static ActivPlan_WeekDaysRow Obj(C1DataRow c1DataRow) {
            // A null row and a row from a different rowset both give null.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "ActivPlan_WeekDays") == false)
                return null;
            else
                return new ActivPlan_WeekDaysRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "ActivPlan_WeekDays"; } }
        public int WeekDayKey {
            // Position 0 is hard-coded, so the rowset's column order must keep WeekDayKey first.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsWeekDayKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetWeekDayKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameWeekDayKey { get { return "WeekDayKey"; } }
        public string WeekDayDesc {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsWeekDayDescNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetWeekDayDescNull() {_c1DataRow.SetFieldValueNull(1);}
        public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }
    }
}
