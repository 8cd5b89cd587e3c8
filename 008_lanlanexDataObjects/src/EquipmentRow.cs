/*
 * Gives typed, position-based access to a row of the Equipment rowset: a key, a description, an
 * active flag and a float work factor, each with a null test, a null setter and its column name.
 * Its one relation method gathers the child EquipmentExcercises rows into wrapped objects.
 */
using C1.Data;

namespace lanlanex.DataObjects
{
    public class EquipmentRow {
        private C1DataRow _c1DataRow;
        internal EquipmentRow(C1DataRow c1DataRow) { _c1DataRow = c1DataRow;}
        public static EquipmentRow Obj(C1DataRow c1DataRow) {
            // A wrapper is made only when the row is non-null and belongs to the Equipment rowset;
            // otherwise the result is null.
            if (c1DataRow == null || c1DataRow.CheckFullRowsetName("", "Equipment") == false)
                return null;
            else
                return new EquipmentRow(c1DataRow);
        }
        public C1DataRow Row { get { return _c1DataRow; } }
        public static string TableName { get { return "Equipment"; } }
        public int EquipmentKey {
            get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
            set { _c1DataRow.SetFieldValue(0, value); } }
            
        public bool IsEquipmentKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
        public void SetEquipmentKeyNull() {_c1DataRow.SetFieldValueNull(0);}
        public static string FieldNameEquipmentKey { get { return "EquipmentKey"; } }
        public string EquipmentDesc {
            get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
            set { _c1DataRow.SetFieldValue(1, value); } }
            
        public bool IsEquipmentDescNull() { return _c1DataRow.IsFieldValueNull(1); }
        public void SetEquipmentDescNull() {_c1DataRow.SetFieldValueNull(1);}
        public static string FieldNameEquipmentDesc { get { return "EquipmentDesc"; } }
        public bool EquipmentActiveFlag {
            get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
            set { _c1DataRow.SetFieldValue(2, value); } }
            
        public bool IsEquipmentActiveFlagNull() { return _c1DataRow.IsFieldValueNull(2); }
        public void SetEquipmentActiveFlagNull() {_c1DataRow.SetFieldValueNull(2);}
        public static string FieldNameEquipmentActiveFlag { get { return "EquipmentActiveFlag"; } }
        public float WorkFactor {
            // The unboxing cast needs a boxed float (System.Single). A value stored as double
            // would throw InvalidCastException, unlike Hr_Duration in ActivPlan_SumDurationRow,
            // which is read as double.
            get { return (float)_c1DataRow.GetFieldValueNotNull(3); }
            set { _c1DataRow.SetFieldValue(3, value); } }
            
        public bool IsWorkFactorNull() { return _c1DataRow.IsFieldValueNull(3); }
        public void SetWorkFactorNull() {_c1DataRow.SetFieldValueNull(3);}
        public static string FieldNameWorkFactor { get { return "WorkFactor"; } }
        public EquipmentExcercisesRow[] GetEquipmentExcercisesRows() { 
            // The array length equals the number of child rows, so zero children give an empty
            // array, never null.
            C1DataRow[] thisLinks = _c1DataRow.GetChildRows("Equipment - EquipmentExcercises");
            int size = thisLinks.Length;
            EquipmentExcercisesRow[] retArr = new EquipmentExcercisesRow[size];
            // Children are wrapped directly with the internal constructor, without the rowset
            // check that Obj applies.
            for (int i = 0; i < size; i++)
                retArr[i] = new EquipmentExcercisesRow(thisLinks[i]);
            return retArr;
        }
        /// <summary>
        /// Holds the same string as the GetChildRows call above.
        /// </summary>
        public static string RelationNameEquipment___EquipmentExcercises { get { return "Equipment - EquipmentExcercises"; } }
    }
}
