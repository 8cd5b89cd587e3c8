/*
 * Gives typed access to a row of the Exer_Athlete_Info rowset, with an athlete key, a name and
 * UOMClassKey at positions 0 to 2. From such a row the code can step down to its
 * ExerciseWorkDistance rows or up to its Exer_UOMclass parent. Both steps go through named
 * relations and return new wrappers.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class Exer_Athlete_InfoRow {
        private C1DataRow _c1DataRow;
        internal Exer_Athlete_InfoRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static Exer_Athlete_InfoRow Obj(C1DataRow c1DataRow) {
            // Rejects a null row, or a row from another rowset, by returning null.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "Exer_Athlete_Info") == false)
                return null;
            else
                return new Exer_Athlete_InfoRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "Exer_Athlete_Info"; } }
        public int AthleteKey {
            // The key must be stored as exactly a boxed int; other numeric types make the cast
            // throw.
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
        public string AthleteName {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsAthleteNameNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetAthleteNameNull() {_c1DataRow.SetFieldValueNull(1);}
        public static string FieldNameAthleteName { get { return "AthleteName"; } }
        public int UOMClassKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); } }
            
        public bool IsUOMClassKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetUOMClassKeyNull() {_c1DataRow.SetFieldValueNull(2);}
        public static string FieldNameUOMClassKey { get { return "UOMClassKey"; } }
        public ExerciseWorkDistanceRow[] GetExerciseWorkDistanceRows() { 
            // This relation starts at Exer_Athlete_Info, not at Athletes, so it is separate from
            // AthletesRow.GetExerciseWorkDistanceRows even though both return
            // ExerciseWorkDistanceRow arrays.
            C1DataRow[] thisLinks = _c1DataRow.GetChildRows("Exer_Athlete_Info - ExerciseWorkDistance");
            int size = thisLinks.Length;
            ExerciseWorkDistanceRow[] retArr = new ExerciseWorkDistanceRow[size];
            // Builds one wrapper per child row, in the order returned; no children give an empty
            // array.
            for (int i = 0; i < size; i++)
                retArr[i] = new ExerciseWorkDistanceRow(thisLinks[i]);
            return retArr;
        }
        public static string RelationNameExer_Athlete_Info___ExerciseWorkDistance { get { return "Exer_Athlete_Info - ExerciseWorkDistance"; } }
        public Exer_UOMclassRow GetExer_UOMclassRow() {
            // No parent row gives null; otherwise a new Exer_UOMclassRow wraps it without Obj's
            // check.
            C1DataRow thisLink = _c1DataRow.GetParentRow("Exer_UOMclass - Exer_Athlete_Info");
            return thisLink != null? new Exer_UOMclassRow(thisLink): null;
        }
    }
}
