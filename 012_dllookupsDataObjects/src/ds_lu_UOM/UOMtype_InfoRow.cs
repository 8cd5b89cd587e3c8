/*
 * Wraps one row of the UOMtype_Info table in the ds_lu_UOM rowset, with a positional key and
 * description and three child navigations. Each Get...Rows method fetches child rows over one
 * named relation and wraps them, one by one, into a new typed array. Each relation name is also
 * exposed as a static constant. UOMRow.GetUOMtype_InfoRow follows the first of these relations in
 * the opposite direction.
 */
namespace dl_lookups.DataObjects.ds_lu_UOM {
    public class UOMtype_InfoRow {
        private C1.Data.C1DataRow _c1DataRow;
        internal UOMtype_InfoRow(C1.Data.C1DataRow row) {
            _c1DataRow = row;
        }
        public static UOMtype_InfoRow Obj(C1.Data.C1DataRow row) {
            // Returns null for a null row or a row whose rowset or table name differs.
            if ((row == null) || !row.CheckFullRowsetName("ds_lu_UOM", "UOMtype_Info")) {
                return null;
            }
            return new UOMtype_InfoRow(row);
        }
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        public static string TableViewName {
            get {
                return "UOMtype_Info";
            }
        }
        public int UOMTypeKey {
            get {
                // The key is read at position 0 and cast to int. Test IsUOMTypeKeyNull before
                // reading.
                return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsUOMTypeKeyNull() {
            return (_c1DataRow.IsFieldValueNull(0));
        }
        public void SetUOMTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        public static string FieldNameUOMTypeKey {
            get {
                return "UOMTypeKey";
            }
        }
        public string UOMTypeDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsUOMTypeDescNull() {
            return (_c1DataRow.IsFieldValueNull(1));
        }
        public void SetUOMTypeDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameUOMTypeDesc {
            get {
                return "UOMTypeDesc";
            }
        }
        public DataObjects.ds_lu_UOM.UOMRow[] GetUOMRows() {
            // This literal is duplicated in RelationNameUOMtype_Info___UOM and in
            // UOMRow.GetUOMtype_InfoRow, and all three must agree.
            C1.Data.C1DataRow[] foreignRows = _c1DataRow.GetChildRows("UOMtype_Info - UOM");
            int cnt = foreignRows.Length;
            // The array is sized to the child count, so three UOM children give a three-element
            // array and none gives an empty one.
            DataObjects.ds_lu_UOM.UOMRow[] result = new DataObjects.ds_lu_UOM.UOMRow[cnt];
            for (int i = 0; (i < cnt); i = (i + 1)) {
                // Built with the constructor rather than Obj, so the table check is skipped. The
                // relation already determines which table the children come from.
                result[i] = new DataObjects.ds_lu_UOM.UOMRow(foreignRows[i]);
            }
            return result;
        }
        public static string RelationNameUOMtype_Info___UOM {
            get {
                return "UOMtype_Info - UOM";
            }
        }
        public DataObjects.ds_lu_UOM.UOM_BaseRow[] GetUOM_BaseRows() {
            // The same shape as GetUOMRows, over a different relation whose name is repeated in
            // RelationNameUOMtype_Info___UOM_Base.
            C1.Data.C1DataRow[] foreignRows = _c1DataRow.GetChildRows("UOMtype_Info - UOM_Base");
            int cnt = foreignRows.Length;
            DataObjects.ds_lu_UOM.UOM_BaseRow[] result = new DataObjects.ds_lu_UOM.UOM_BaseRow[cnt];
            for (int i = 0; (i < cnt); i = (i + 1)) {
                result[i] = new DataObjects.ds_lu_UOM.UOM_BaseRow(foreignRows[i]);
            }
            return result;
        }
        public static string RelationNameUOMtype_Info___UOM_Base {
            get {
                return "UOMtype_Info - UOM_Base";
            }
        }
        public DataObjects.ds_lu_UOM.lu_UOM_TargetRow[] Getlu_UOM_TargetRows() {
            // Children of the lu_UOM_Target table, wrapped in relation order. The name must match
            // RelationNameUOMtype_Info___lu_UOM_Target.
            C1.Data.C1DataRow[] foreignRows = _c1DataRow.GetChildRows("UOMtype_Info - lu_UOM_Target");
            int cnt = foreignRows.Length;
            DataObjects.ds_lu_UOM.lu_UOM_TargetRow[] result = new DataObjects.ds_lu_UOM.lu_UOM_TargetRow[cnt];
            for (int i = 0; (i < cnt); i = (i + 1)) {
                result[i] = new DataObjects.ds_lu_UOM.lu_UOM_TargetRow(foreignRows[i]);
            }
            return result;
        }
        public static string RelationNameUOMtype_Info___lu_UOM_Target {
            get {
                return "UOMtype_Info - lu_UOM_Target";
            }
        }
    }
}
