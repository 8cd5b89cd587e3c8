/*
 * Wraps a row of the EquipmentExcercises rowset, which holds a key and two further int keys at
 * positions 0 to 2. Its parents are EquipmentRow and ExercisesRow, reached by GetEquipmentRow and
 * GetExercisesRow. Its children are ExerciseWorkDistanceRow objects, gathered into an array. Each
 * link goes through its own named relation string.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class EquipmentExcercisesRow {
        private C1DataRow _c1DataRow;
        internal EquipmentExcercisesRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static EquipmentExcercisesRow Obj(C1DataRow c1DataRow) {
            // A null row, or a row whose rowset is not EquipmentExcercises, gives null.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "EquipmentExcercises") == false)
                return null;
            else
                return new EquipmentExcercisesRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "EquipmentExcercises"; } }
        public int EquipmentExcerciseKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsEquipmentExcerciseKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetEquipmentExcerciseKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameEquipmentExcerciseKey { get { return "EquipmentExcerciseKey"; } }
        public int EquipmenKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsEquipmenKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetEquipmenKeyNull() {_c1DataRow.SetFieldValueNull(1);}
        public static string FieldNameEquipmenKey { get { return "EquipmenKey"; } }
        public int ExcerciseKey {
            // Position 2 is fixed; reordering the rowset's columns would silently point this
            // accessor at another field.
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); } }
            
        public bool IsExcerciseKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetExcerciseKeyNull() {_c1DataRow.SetFieldValueNull(2);}
        public static string FieldNameExcerciseKey { get { return "ExcerciseKey"; } }
        public EquipmentRow GetEquipmentRow() {
            // Returns the Equipment parent wrapped in an EquipmentRow, or null when the relation
            // finds no parent.
            C1DataRow thisLink = _c1DataRow.GetParentRow("Equipment - EquipmentExcercises");
            return thisLink != null? new EquipmentRow(thisLink): null;
        }
        public ExerciseWorkDistanceRow[] GetExerciseWorkDistanceRows() { 
            // An empty child set gives an empty array; a null from GetChildRows would throw at
            // Length rather than be passed on.
            C1DataRow[] thisLinks = _c1DataRow.GetChildRows("EquipmentExcercises - ExerciseWorkDistance");
            int size = thisLinks.Length;
            ExerciseWorkDistanceRow[] retArr = new ExerciseWorkDistanceRow[size];
            for (int i = 0; i < size; i++)
                retArr[i] = new ExerciseWorkDistanceRow(thisLinks[i]);
            return retArr;
        }
        /// <summary>
        /// Must stay equal to the literal used in GetExerciseWorkDistanceRows.
        /// </summary>
        public static string RelationNameEquipmentExcercises___ExerciseWorkDistance { get { return "EquipmentExcercises - ExerciseWorkDistance"; } }
        public ExercisesRow GetExercisesRow() {
            // This second parent comes through a different relation; each parent getter builds a
            // new wrapper on every call.
            C1DataRow thisLink = _c1DataRow.GetParentRow("Exercises - EquipmentExcercises");
            return thisLink != null? new ExercisesRow(thisLink): null;
        }
    }
}
