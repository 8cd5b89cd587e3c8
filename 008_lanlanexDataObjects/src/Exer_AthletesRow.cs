/*
 * Wraps a row of the Exer_Athletes rowset, with AthleteKey at position 0 and AthleteName at
 * position 1. Both follow the same getter, setter, null test, null setter and column-name pattern
 * as the other row classes. The class has no relation methods.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class Exer_AthletesRow {
        private C1DataRow _c1DataRow;
        internal Exer_AthletesRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static Exer_AthletesRow Obj(C1DataRow c1DataRow) {
            // A null row, or a row from the wrong rowset, gives null.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "Exer_Athletes") == false)
                return null;
            else
                return new Exer_AthletesRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "Exer_Athletes"; } }
        public int AthleteKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
        public string AthleteName {
            // This is a string cast; call IsAthleteNameNull first where the column may hold null.
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetAthleteNameNull() {_c1DataRow.SetFieldValueNull(1);}
        public static string FieldNameAthleteName { get { return "AthleteName"; } }
    }
}
