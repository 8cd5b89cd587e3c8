/*
 * Wraps one row of the Athletes rowset in typed accessors for its eleven columns, at positions 0
 * to 10. Each column has a getter, a setter, a null test, a null setter and a static column name.
 * Obj checks the rowset name before it wraps a row. Two methods fetch child rows through named
 * relations and wrap each in AthleteActivityPlansRow or ExerciseWorkDistanceRow, and one fetches
 * the parent UOMClassesRow. The relation strings inside these methods are repeated in the static
 * RelationName properties, so renaming one means renaming the other.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class AthletesRow {
        private C1DataRow _c1DataRow;
        internal AthletesRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static AthletesRow Obj(C1DataRow c1DataRow) {
            // A null row, or a row belonging to another rowset, gives null.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "Athletes") == false)
                return null;
            else
                return new AthletesRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "Athletes"; } }
        public int AthleteKey {
            // Every getter here casts by unboxing, so the stored value must match the declared
            // type exactly: int here, and string, bool or DateTime for other columns.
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
        public bool AthleteActiveFlag {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); } }
            
        public bool IsAthleteActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetAthleteActiveFlagNull() {_c1DataRow.SetFieldValueNull(2);}
        public static string FieldNameAthleteActiveFlag { get { return "AthleteActiveFlag"; } }
        public int SexKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); } }
            
        public bool IsSexKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
        public void SetSexKeyNull() {_c1DataRow.SetFieldValueNull(3);}
        public static string FieldNameSexKey { get { return "SexKey"; } }
        public int BodyTypeKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
            set { _c1DataRow.SetFieldValue(4, value); } }
            
        public bool IsBodyTypeKeyNull() { return _c1DataRow.IsFieldValueNull(4); }
        public void SetBodyTypeKeyNull() {_c1DataRow.SetFieldValueNull(4);}
        public static string FieldNameBodyTypeKey { get { return "BodyTypeKey"; } }
        public System.DateTime DOB {
            // DOB must be held as a boxed System.DateTime; a date stored as a string would make
            // the cast throw.
            get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(5); }
            set { _c1DataRow.SetFieldValue(5, value); } }
            
        public bool IsDOBNull() { return _c1DataRow.IsFieldValueNull(5); }
        public void SetDOBNull() {_c1DataRow.SetFieldValueNull(5);}
        public static string FieldNameDOB { get { return "DOB"; } }
        public int UOMClassKey {
            // Position 6 is hard-coded, so adding or moving columns in the rowset would shift this
            // and every later accessor onto other fields.
            get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
            set { _c1DataRow.SetFieldValue(6, value); } }
            
        public bool IsUOMClassKeyNull() { return _c1DataRow.IsFieldValueNull(6); }
        public void SetUOMClassKeyNull() {_c1DataRow.SetFieldValueNull(6);}
        public static string FieldNameUOMClassKey { get { return "UOMClassKey"; } }
        public int BodyTypeEKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
            set { _c1DataRow.SetFieldValue(7, value); } }
            
        public bool IsBodyTypeEKeyNull() { return _c1DataRow.IsFieldValueNull(7); }
        public void SetBodyTypeEKeyNull() {_c1DataRow.SetFieldValueNull(7);}
        public static string FieldNameBodyTypeEKey { get { return "BodyTypeEKey"; } }
        public int UserKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(8); }
            set { _c1DataRow.SetFieldValue(8, value); } }
            
        public bool IsUserKeyNull() { return _c1DataRow.IsFieldValueNull(8); }
        public void SetUserKeyNull() {_c1DataRow.SetFieldValueNull(8);}
        public static string FieldNameUserKey { get { return "UserKey"; } }
        public bool DefaultFlag {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(9); }
            set { _c1DataRow.SetFieldValue(9, value); } }
            
        public bool IsDefaultFlagNull() { return _c1DataRow.IsFieldValueNull(9); }
        public void SetDefaultFlagNull() {_c1DataRow.SetFieldValueNull(9);}
        public static string FieldNameDefaultFlag { get { return "DefaultFlag"; } }
        public int BloodTypeKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(10); }
            set { _c1DataRow.SetFieldValue(10, value); } }
            
        public bool IsBloodTypeKeyNull() { return _c1DataRow.IsFieldValueNull(10); }
        public void SetBloodTypeKeyNull() {_c1DataRow.SetFieldValueNull(10);}
        public static string FieldNameBloodTypeKey { get { return "BloodTypeKey"; } }
        public AthleteActivityPlansRow[] GetAthleteActivityPlansRows() { 
            // The loop below keeps the order of the array that GetChildRows returns.
            C1DataRow[] thisLinks = _c1DataRow.GetChildRows("Athletes - AthleteActivityPlans");
            // Because Length is read directly, the method never returns null; zero child rows give
            // an empty array.
            int size = thisLinks.Length;
            AthleteActivityPlansRow[] retArr = new AthleteActivityPlansRow[size];
            // Each child is wrapped through the internal constructor, so unlike Obj no rowset-name
            // check is made.
            for (int i = 0; i < size; i++)
                retArr[i] = new AthleteActivityPlansRow(thisLinks[i]);
            return retArr;
        }
        /// <summary>
        /// This is the same literal that is passed to GetChildRows above, so the two must change
        /// together.
        /// </summary>
        public static string RelationNameAthletes___AthleteActivityPlans { get { return "Athletes - AthleteActivityPlans"; } }
        public ExerciseWorkDistanceRow[] GetExerciseWorkDistanceRows() { 
            // Works like GetAthleteActivityPlansRows: one ExerciseWorkDistanceRow for each child
            // in this relation, and an empty array for none.
            C1DataRow[] thisLinks = _c1DataRow.GetChildRows("Athletes - ExerciseWorkDistance");
            int size = thisLinks.Length;
            ExerciseWorkDistanceRow[] retArr = new ExerciseWorkDistanceRow[size];
            for (int i = 0; i < size; i++)
                retArr[i] = new ExerciseWorkDistanceRow(thisLinks[i]);
            return retArr;
        }
        /// <summary>
        /// Lets callers use the relation name without retyping the literal; it must match the
        /// string in GetExerciseWorkDistanceRows.
        /// </summary>
        public static string RelationNameAthletes___ExerciseWorkDistance { get { return "Athletes - ExerciseWorkDistance"; } }
        public UOMClassesRow GetUOMClassesRow() {
            // Follows the UOMClasses relation to this athlete's parent; a missing parent gives
            // null rather than an empty wrapper.
            C1DataRow thisLink = _c1DataRow.GetParentRow("UOMClasses - Athletes");
            return thisLink != null? new UOMClassesRow(thisLink): null;
        }
    }
}
