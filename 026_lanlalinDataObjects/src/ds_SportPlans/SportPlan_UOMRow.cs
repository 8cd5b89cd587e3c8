/*
 * Wraps a row of the SportPlan_UOM table view in ds_SportPlans and exposes a key and a description
 * at ordinals 0 and 1. Obj returns a wrapper only for a non-null row of that rowset, and the class
 * has no relation lookups.
 */
namespace lanlalin.DataObjects.ds_SportPlans {
    public class SportPlan_UOMRow {
        private C1.Data.C1DataRow _c1DataRow;

        internal SportPlan_UOMRow(C1.Data.C1DataRow a) {
            _c1DataRow = a;
        }

        public static SportPlan_UOMRow Obj(C1.Data.C1DataRow a) {
            // Returns null for a null row or for a row belonging to any other rowset.
            return (((object)a == null) || !a.CheckFullRowsetName("ds_SportPlans", "SportPlan_UOM")) ? null : new SportPlan_UOMRow(a);
        }

        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }

        public static string TableViewName {
            get {
                return "SportPlan_UOM";
            }
        }

        public int UOMKey {
            get {
                // UOMKey is read by ordinal 0 and cast directly to int. Test IsUOMKeyNull before
                // reading a column that may be null.
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsUOMKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }

        public void SetUOMKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameUOMKey {
            get {
                return "UOMKey";
            }
        }

        public string UOMDesc {
            get {
                // UOMDesc is ordinal 1. Clear it with SetUOMDescNull.
                return (string)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsUOMDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }

        public void SetUOMDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameUOMDesc {
            get {
                return "UOMDesc";
            }
        }
    }
}
