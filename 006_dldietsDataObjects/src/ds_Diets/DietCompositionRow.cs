/*
 * Wraps a single C1DataRow from the DietComposition rowset of ds_Diets in a typed view, where each
 * column is a property read and written by its fixed ordinal, 0 through 5. The static Obj factory
 * is the public way in. It returns null for a null row or for a row from another rowset, so
 * callers must null-check its result. Each column comes with a typed getter and setter, an IsXNull
 * test, a SetXNull call and a static name constant. GetDietStagesRow follows a named parent
 * relation and wraps the DietStages row that owns this one.
 */
namespace dl_diets.DataObjects.ds_Diets
{
    public class DietCompositionRow {
        /// <summary>
        /// Every accessor below forwards to this row by column ordinal; it is assigned only in the
        /// constructor.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;
        /// <summary>
        /// Internal, so code outside the assembly must go through Obj. This constructor does no
        /// rowset check of its own and accepts null.
        /// </summary>
        internal DietCompositionRow(C1.Data.C1DataRow c1DataRow) {
            _c1DataRow = c1DataRow;
        }
        public static DietCompositionRow Obj(C1.Data.C1DataRow c1DataRow) {
            // allow the object to be null.
            if (c1DataRow == null) {
                return null;
            } else if (!c1DataRow.CheckFullRowsetName("ds_Diets", "DietComposition")) {
                return null;
            } else {
                return new DietCompositionRow(c1DataRow);
            }
        }
        /// <summary>Typed datarow object.</summary>
        public C1.Data.C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        /// <summary>
        /// Same table name that Obj checks against.
        /// </summary>
        public static string TableViewName {
            get {
                return "DietComposition";
            }
        }
        /// <summary>
        /// Ordinal 0. The (int) cast unboxes, so the stored value must be a boxed int; any other
        /// boxed type throws InvalidCastException. Call IsDietCompositionKeyNull first when the
        /// column may be null.
        /// </summary>
        public int DietCompositionKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        public bool IsDietCompositionKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        public void SetDietCompositionKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        /// <summary>
        /// Column name paired with ordinal 0. If the column order changes, the name constants and
        /// the ordinals must be kept in step.
        /// </summary>
        public static string FieldNameDietCompositionKey {
            get {
                return "DietCompositionKey";
            }
        }
        /// <summary>
        /// Ordinal 1, unboxed as bool under the same exact-type rule.
        /// </summary>
        public bool ActiveFlag {
            get {
                return (bool)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        /// <summary>
        /// Ordinal 2, unboxed as int.
        /// </summary>
        public int QualifierKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        public bool IsQualifierKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        public void SetQualifierKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        public static string FieldNameQualifierKey {
            get {
                return "QualifierKey";
            }
        }
        /// <summary>
        /// Ordinal 3, unboxed as int.
        /// </summary>
        public int DietStageKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        public bool IsDietStageKeyNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        public void SetDietStageKeyNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        public static string FieldNameDietStageKey {
            get {
                return "DietStageKey";
            }
        }
        /// <summary>
        /// Ordinal 4, unboxed as int.
        /// </summary>
        public int FactKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        public bool IsFactKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        public void SetFactKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        public static string FieldNameFactKey {
            get {
                return "FactKey";
            }
        }
        /// <summary>
        /// Ordinal 5. Unboxing to float needs a boxed float exactly; a boxed double, for instance,
        /// throws InvalidCastException instead of converting.
        /// </summary>
        public float FactAmount {
            get {
                return (float)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        public bool IsFactAmountNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        public void SetFactAmountNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        public static string FieldNameFactAmount {
            get {
                return "FactAmount";
            }
        }
		#region Parent Relations
		
        /// <summary>(DietStages)DietStages - DietComposition - Parent Table: DietStages</summary>
        public DietStagesRow GetDietStagesRow() {
            // Finds the parent by the relation's name string, which must match the relation
            // defined in the dataset exactly.
            C1.Data.C1DataRow c1ParentRow = _c1DataRow.GetParentRow("DietStages - DietComposition");
            DietStagesRow row;
            // When no parent row is found the method returns null, so callers must check the
            // result.
            if (c1ParentRow == null)
                row = null;
            else
                row = new DietStagesRow(c1ParentRow);
            return row;
        }
		#endregion
    }
}
