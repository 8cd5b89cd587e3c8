/*
 * Wraps a row of the AthleteActivityPlans rowset, which pairs an athlete key and an activity plan
 * key and adds an active flag. Columns are read and written by position, 0 to 3. Two named
 * relations lead up to the parents, which come back as wrapped ActivityPlansRow and AthletesRow
 * objects, or as null.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class AthleteActivityPlansRow {
        private C1DataRow _c1DataRow;
        internal AthleteActivityPlansRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static AthleteActivityPlansRow Obj(C1DataRow c1DataRow) {
            // Returns null for a null row or for a row from another rowset.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "AthleteActivityPlans") == false)
                return null;
            else
                return new AthleteActivityPlansRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "AthleteActivityPlans"; } }
        public int AthleteActivityPlanKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsAthleteActivityPlanKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetAthleteActivityPlanKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameAthleteActivityPlanKey { get { return "AthleteActivityPlanKey"; } }
        public int AthleteKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsAthleteKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetAthleteKeyNull() {_c1DataRow.SetFieldValueNull(1);}
        public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
        public int ActivityPlanKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); } }
            
        public bool IsActivityPlanKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetActivityPlanKeyNull() {_c1DataRow.SetFieldValueNull(2);}
        public static string FieldNameActivityPlanKey { get { return "ActivityPlanKey"; } }
        public bool ActiveFlag {
            // The flag must be stored as a boxed bool; any other type, such as an int 0 or 1,
            // makes the cast throw InvalidCastException.
            get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); } }
            
        public bool IsActiveFlagNull() { return _c1DataRow.IsFieldValueNull(3); }
        public void SetActiveFlagNull() {_c1DataRow.SetFieldValueNull(3);}
        public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
        public ActivityPlansRow GetActivityPlansRow() {
            // The literal names the relation as parent, then " - ", then child. A missing parent
            // gives null, and a found one is wrapped with the internal constructor, so Obj's check
            // is skipped.
            C1DataRow thisLink = _c1DataRow.GetParentRow("ActivityPlans - AthleteActivityPlans");
            return thisLink != null? new ActivityPlansRow(thisLink): null;
        }
        public AthletesRow GetAthletesRow() {
            // This is the same relation string that AthletesRow uses for
            // GetAthleteActivityPlansRows and for its RelationName property, so the two directions
            // stay linked only while the literals agree.
            C1DataRow thisLink = _c1DataRow.GetParentRow("Athletes - AthleteActivityPlans");
            return thisLink != null? new AthletesRow(thisLink): null;
        }
    }
}
