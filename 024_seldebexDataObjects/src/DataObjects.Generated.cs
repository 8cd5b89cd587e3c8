/*
 * Wraps untyped C1DataRow objects in one class per rowset, so callers read and write columns
 * through typed properties instead of ordinal indices. Each wrapper holds a single row reference
 * and keeps no other state. Getters cast the value stored at a fixed ordinal, and setters write to
 * that same ordinal. Each column also has an Is…Null test and a Set…Null call, so callers can
 * check for or store a null that the typed property can't represent. Obj factories check that a
 * row belongs to the expected rowset; relation navigators skip that check, follow a named relation
 * to parent or child rows, and wrap the results. Two wrappers around the same row read and write
 * the same data, so a change made through one is seen through the other.
 */
using System;
using C1.Data;
using seldebex;

namespace seldebex.DataObjects {
    /// <summary>
    /// Wraps a Drugs row whose columns sit at ordinals 0 to 7, from DrugKey through ActiveFlag. It
    /// navigates up to one DrugClasses parent and down to seven kinds of child rows, each by a
    /// relation name string.
    /// </summary>
    public class DrugsRow {
        
        /// <summary>
        /// The only state in the class; every property and method below reads or writes through it.
        /// A wrapper built on a null row fails on its first member access.
        /// </summary>
        private C1DataRow _c1DataRow;
        
        /// <summary>
        /// Does no null or rowset check. The navigators in this namespace call it with rows they
        /// got from a named relation, so a DrugsRow can wrap any row passed in here, and its
        /// ordinals would then point at that rowset's columns.
        /// </summary>
        internal DrugsRow(C1DataRow c1DataRow)  {
            this._c1DataRow = c1DataRow;
        }

        /// <summary>
        /// Returns null instead of throwing, so callers must null-check the result. The ||
        /// short-circuits, so a null row never reaches CheckFullRowsetName. For example, passing a
        /// DrugSideEffects row fails the check against "Drugs" and yields null instead of a wrapper
        /// whose ordinals would read the wrong columns.
        /// </summary>
        public static DrugsRow Obj(C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "Drugs") == false))) {
                return null;
            }
            else {
                return new DrugsRow(c1DataRow);
            }
        }
        
        /// <summary>
        /// Gives access to the underlying row for library calls the wrapper doesn't cover, or for
        /// passing the same row to another class's Obj factory.
        /// </summary>
        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        /// <summary>
        /// The same table string that Obj passes to the rowset check, exposed so callers don't
        /// repeat the literal.
        /// </summary>
        public static string TableName {
            get {
                return "Drugs";
            }
        }
        
        /// <summary>
        /// Column at ordinal 0. The getter unboxes to int, which can't hold null, so test
        /// IsDrugKeyNull first when the column may be empty. Unboxing needs the stored value to be
        /// a boxed int exactly; a boxed long or short would make the cast throw.
        /// </summary>
        public int DrugKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsDrugKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        /// <summary>
        /// The int setter can't take null, so this is the only way through the wrapper to clear the
        /// column.
        /// </summary>
        public void SetDrugKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        /// <summary>
        /// The properties above go by ordinal and never look at this string. If a column is renamed
        /// or reordered, the ordinal and this name must be kept in step by hand.
        /// </summary>
        public static string FieldNameDrugKey {
            get {
                return "DrugKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 1. The string cast is a reference conversion, so any stored value that
        /// isn't a string makes it throw.
        /// </summary>
        public string DrugName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsDrugNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetDrugNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameDrugName {
            get {
                return "DrugName";
            }
        }
        
        /// <summary>
        /// Column at ordinal 2. GetDrugClassesRow below follows a named relation rather than
        /// reading this key, so setting this value and navigating are separate operations in this
        /// class.
        /// </summary>
        public int DrugClassKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsDrugClassKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetDrugClassKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameDrugClassKey {
            get {
                return "DrugClassKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 3, unboxed to System.DateTime; like the other value-typed properties,
        /// it has no null form, so check IsIntroductionDateNull before reading.
        /// </summary>
        public System.DateTime IntroductionDate {
            get {
                return (System.DateTime)(_c1DataRow.GetFieldValueNotNull(3));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsIntroductionDateNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetIntroductionDateNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameIntroductionDate {
            get {
                return "IntroductionDate";
            }
        }
        
        /// <summary>
        /// Column at ordinal 4. The column can be true, false or null; the property shows only the
        /// first two, and the null case goes through IsPrescriptionFlagNull and
        /// SetPrescriptionFlagNull.
        /// </summary>
        public bool PrescriptionFlag {
            get {
                return (bool)(_c1DataRow.GetFieldValueNotNull(4));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsPrescriptionFlagNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetPrescriptionFlagNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNamePrescriptionFlag {
            get {
                return "PrescriptionFlag";
            }
        }
        
        /// <summary>
        /// Column at ordinal 5, read and written the same way as PrescriptionFlag.
        /// </summary>
        public bool GenericFlag {
            get {
                return (bool)(_c1DataRow.GetFieldValueNotNull(5));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsGenericFlagNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetGenericFlagNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameGenericFlag {
            get {
                return "GenericFlag";
            }
        }
        
        /// <summary>
        /// Column at ordinal 6; a bool read, so a null column must be checked with
        /// IsControlledFlagNull first.
        /// </summary>
        public bool ControlledFlag {
            get {
                return (bool)(_c1DataRow.GetFieldValueNotNull(6));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsControlledFlagNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
        
        public void SetControlledFlagNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameControlledFlag {
            get {
                return "ControlledFlag";
            }
        }
        
        /// <summary>
        /// Column at ordinal 7, the highest ordinal this class uses.
        /// </summary>
        public bool ActiveFlag {
            get {
                return (bool)(_c1DataRow.GetFieldValueNotNull(7));
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
        
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
        
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        /// <summary>
        /// Looks up the single parent row through the named relation. When there is no parent, it
        /// returns null. Otherwise it wraps the parent with the internal constructor and so skips
        /// DrugClassesRow's rowset check.
        /// </summary>
        public DrugClassesRow GetDrugClassesRow() {
            C1DataRow r = _c1DataRow.GetParentRow("DrugClasses - Drugs");
            if ((r == null)) {
                return null;
            }
            else {
                return new DrugClassesRow(r);
            }
        }
        
        /// <summary>
        /// Gets the child rows through the named relation and wraps each one in a new array of the
        /// same length. When the relation yields zero rows, the result is a zero-length array, not
        /// null, so callers can loop over it directly.
        /// </summary>
        public DrugBenefitsRow[] GetDrugBenefitsRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("Drugs - DrugBenefits");
            int count = rs.Length;
            // The count is an array length and so is never negative, which means the uint cast
            // leaves it unchanged: a count of 3 gives a three-element array.
            DrugBenefitsRow[] objs = new DrugBenefitsRow[unchecked((uint)(count))];
            // Walks the children by index, so the wrapped array keeps the order the library
            // returned them in.
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new DrugBenefitsRow(rs[i]);
            }
            return objs;
        }
        
        /// <summary>
        /// Holds the exact string passed to GetChildRows above; code that looks up this relation by
        /// name must use this value to match.
        /// </summary>
        public static string RelationNameDrugs___DrugBenefits {
            get {
                return "Drugs - DrugBenefits";
            }
        }
        
        /// <summary>
        /// Same pattern as GetDrugBenefitsRows: every returned element is a new wrapper, so two
        /// calls give distinct arrays and wrappers over the same rows.
        /// </summary>
        public DrugDisordersRow[] GetDrugDisordersRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("Drugs - DrugDisorders");
            int count = rs.Length;
            DrugDisordersRow[] objs = new DrugDisordersRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new DrugDisordersRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameDrugs___DrugDisorders {
            get {
                return "Drugs - DrugDisorders";
            }
        }
        
        /// <summary>
        /// Wraps each child row reached through the DrugImages relation, keeping its order; a
        /// zero-length array means no images are linked.
        /// </summary>
        public DrugImagesRow[] GetDrugImagesRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("Drugs - DrugImages");
            int count = rs.Length;
            DrugImagesRow[] objs = new DrugImagesRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new DrugImagesRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameDrugs___DrugImages {
            get {
                return "Drugs - DrugImages";
            }
        }
        
        /// <summary>
        /// Gets and wraps the DrugRisks children in order; the relation string is the one published
        /// by RelationNameDrugs___DrugRisks.
        /// </summary>
        public DrugRisksRow[] GetDrugRisksRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("Drugs - DrugRisks");
            int count = rs.Length;
            DrugRisksRow[] objs = new DrugRisksRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new DrugRisksRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameDrugs___DrugRisks {
            get {
                return "Drugs - DrugRisks";
            }
        }
        
        /// <summary>
        /// Follows the same relation string that DrugSideEffectsRow.GetDrugsRow uses in the other
        /// direction, so the two methods walk one relation from opposite ends.
        /// </summary>
        public DrugSideEffectsRow[] GetDrugSideEffectsRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("Drugs - DrugSideEffects");
            int count = rs.Length;
            DrugSideEffectsRow[] objs = new DrugSideEffectsRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new DrugSideEffectsRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameDrugs___DrugSideEffects {
            get {
                return "Drugs - DrugSideEffects";
            }
        }
        
        /// <summary>
        /// The child side of this relation is DrugTreatmentDosesRow, whose GetDrugsRow climbs back
        /// through the same relation name.
        /// </summary>
        public DrugTreatmentDosesRow[] GetDrugTreatmentDosesRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("Drugs - DrugTreatmentDoses");
            int count = rs.Length;
            DrugTreatmentDosesRow[] objs = new DrugTreatmentDosesRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new DrugTreatmentDosesRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameDrugs___DrugTreatmentDoses {
            get {
                return "Drugs - DrugTreatmentDoses";
            }
        }
        
        /// <summary>
        /// Wraps the SupplementIngredients children. Each wrapper is built with the internal
        /// constructor, so no rowset check runs on these rows.
        /// </summary>
        public SupplementIngredientsRow[] GetSupplementIngredientsRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("Drugs - SupplementIngredients");
            int count = rs.Length;
            SupplementIngredientsRow[] objs = new SupplementIngredientsRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new SupplementIngredientsRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameDrugs___SupplementIngredients {
            get {
                return "Drugs - SupplementIngredients";
            }
        }
    }
    
    /// <summary>
    /// Wraps a DrugSideEffects row with five columns at ordinals 0 to 4, and navigates only upward,
    /// to its Drugs parent.
    /// </summary>
    public class DrugSideEffectsRow {
        
        private C1DataRow _c1DataRow;
        
        internal DrugSideEffectsRow(C1DataRow c1DataRow)  {
            this._c1DataRow = c1DataRow;
        }

        public static DrugSideEffectsRow Obj(C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "DrugSideEffects") == false))) {
                return null;
            }
            else {
                return new DrugSideEffectsRow(c1DataRow);
            }
        }
        
        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "DrugSideEffects";
            }
        }
        
        /// <summary>
        /// Column at ordinal 0, unboxed to int; test IsDrugSideEffectKeyNull first when it may be
        /// empty.
        /// </summary>
        public int DrugSideEffectKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsDrugSideEffectKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetDrugSideEffectKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameDrugSideEffectKey {
            get {
                return "DrugSideEffectKey";
            }
        }
        
        /// <summary>
        /// DrugKey sits at ordinal 1 here but at 0 in DrugsRow and at 2 in DrugTreatmentDosesRow.
        /// Same-named properties map to different ordinals in each class, so code can't be copied
        /// between classes without checking the index.
        /// </summary>
        public int DrugKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsDrugKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetDrugKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameDrugKey {
            get {
                return "DrugKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 2, unboxed to int, with its own Is…Null and Set…Null pair for the
        /// empty case.
        /// </summary>
        public int SideEffectTypeKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsSideEffectTypeKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetSideEffectTypeKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameSideEffectTypeKey {
            get {
                return "SideEffectTypeKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 3, read the same way as SideEffectTypeKey.
        /// </summary>
        public int SeverityKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(3);
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsSeverityKeyNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetSeverityKeyNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameSeverityKey {
            get {
                return "SeverityKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 4, cast to string.
        /// </summary>
        public string SideEffectDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsSideEffectDescNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetSideEffectDescNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameSideEffectDesc {
            get {
                return "SideEffectDesc";
            }
        }
        
        /// <summary>
        /// Climbs to the Drugs parent and returns null when none is linked. A non-null result wraps
        /// the parent without DrugsRow.Obj's rowset check.
        /// </summary>
        public DrugsRow GetDrugsRow() {
            C1DataRow r = _c1DataRow.GetParentRow("Drugs - DrugSideEffects");
            if ((r == null)) {
                return null;
            }
            else {
                return new DrugsRow(r);
            }
        }
    }
    
    /// <summary>
    /// Wraps a DrugTreatmentDoses row with six columns at ordinals 0 to 5, and navigates upward to
    /// its Drugs parent.
    /// </summary>
    public class DrugTreatmentDosesRow {
        
        private C1DataRow _c1DataRow;
        
        internal DrugTreatmentDosesRow(C1DataRow c1DataRow)  {
            this._c1DataRow = c1DataRow;
        }

        public static DrugTreatmentDosesRow Obj(C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "DrugTreatmentDoses") == false))) {
                return null;
            }
            else {
                return new DrugTreatmentDosesRow(c1DataRow);
            }
        }
        
        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "DrugTreatmentDoses";
            }
        }
        
        public int DrugTreatmentDoseKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsDrugTreatmentDoseKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetDrugTreatmentDoseKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameDrugTreatmentDoseKey {
            get {
                return "DrugTreatmentDoseKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 1, cast to string; an empty column must be checked with
        /// IsDrugTreatmentDoseDescNull before reading.
        /// </summary>
        public string DrugTreatmentDoseDesc {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsDrugTreatmentDoseDescNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetDrugTreatmentDoseDescNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameDrugTreatmentDoseDesc {
            get {
                return "DrugTreatmentDoseDesc";
            }
        }
        
        /// <summary>
        /// Here DrugKey is the third column, at ordinal 2, not the first.
        /// </summary>
        public int DrugKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsDrugKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetDrugKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameDrugKey {
            get {
                return "DrugKey";
            }
        }
        
        public bool ActiveFlag {
            get {
                return (bool)(_c1DataRow.GetFieldValueNotNull(3));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        /// <summary>
        /// Column at ordinal 4. AdultFlag and ChildFlag are separate columns, and nothing here
        /// links their values: both, either or neither may be set.
        /// </summary>
        public bool AdultFlag {
            get {
                return (bool)(_c1DataRow.GetFieldValueNotNull(4));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsAdultFlagNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetAdultFlagNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameAdultFlag {
            get {
                return "AdultFlag";
            }
        }
        
        /// <summary>
        /// Column at ordinal 5, the last one in this class.
        /// </summary>
        public bool ChildFlag {
            get {
                return (bool)(_c1DataRow.GetFieldValueNotNull(5));
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsChildFlagNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetChildFlagNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameChildFlag {
            get {
                return "ChildFlag";
            }
        }
        
        /// <summary>
        /// Uses the relation string that DrugsRow publishes as
        /// RelationNameDrugs___DrugTreatmentDoses, so renaming the relation means changing both
        /// places.
        /// </summary>
        public DrugsRow GetDrugsRow() {
            C1DataRow r = _c1DataRow.GetParentRow("Drugs - DrugTreatmentDoses");
            if ((r == null)) {
                return null;
            }
            else {
                return new DrugsRow(r);
            }
        }
    }
    
    /// <summary>
    /// Wraps a ShoppingItems row with ten columns at ordinals 0 to 9. It is the parent in the
    /// Supl_ItemCost relation and the child in the Supplements relation.
    /// </summary>
    public class ShoppingItemsRow {
        
        private C1DataRow _c1DataRow;
        
        internal ShoppingItemsRow(C1DataRow c1DataRow)  {
            this._c1DataRow = c1DataRow;
        }

        public static ShoppingItemsRow Obj(C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "ShoppingItems") == false))) {
                return null;
            }
            else {
                return new ShoppingItemsRow(c1DataRow);
            }
        }
        
        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "ShoppingItems";
            }
        }
        
        public int ShoppingItemKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsShoppingItemKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetShoppingItemKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameShoppingItemKey {
            get {
                return "ShoppingItemKey";
            }
        }
        
        public int IngredientKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(1);
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsIngredientKeyNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetIngredientKeyNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameIngredientKey {
            get {
                return "IngredientKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 2. GetSupplementsRow navigates by relation name, not by this key, so
        /// the two are read separately.
        /// </summary>
        public int SupplementKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(2);
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsSupplementKeyNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetSupplementKeyNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameSupplementKey {
            get {
                return "SupplementKey";
            }
        }
        
        public bool ActiveFlag {
            get {
                return (bool)(_c1DataRow.GetFieldValueNotNull(3));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsActiveFlagNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetActiveFlagNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        public static string FieldNameActiveFlag {
            get {
                return "ActiveFlag";
            }
        }
        
        /// <summary>
        /// Column at ordinal 4, unboxed to int; check IsDfltStorageLocationKeyNull when no default
        /// is stored.
        /// </summary>
        public int DfltStorageLocationKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(4);
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsDfltStorageLocationKeyNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetDfltStorageLocationKeyNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameDfltStorageLocationKey {
            get {
                return "DfltStorageLocationKey";
            }
        }
        
        public int ContainerKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(5);
            }
            set {
                _c1DataRow.SetFieldValue(5, value);
            }
        }
        
        public bool IsContainerKeyNull() {
            return _c1DataRow.IsFieldValueNull(5);
        }
        
        public void SetContainerKeyNull() {
            _c1DataRow.SetFieldValueNull(5);
        }
        
        public static string FieldNameContainerKey {
            get {
                return "ContainerKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 6, unboxed to float. Unboxing needs a boxed single, so a double stored
        /// in this column would make the getter throw even though the value would fit.
        /// </summary>
        public float ContainerServings {
            get {
                return (float)(_c1DataRow.GetFieldValueNotNull(6));
            }
            set {
                _c1DataRow.SetFieldValue(6, value);
            }
        }
        
        public bool IsContainerServingsNull() {
            return _c1DataRow.IsFieldValueNull(6);
        }
        
        public void SetContainerServingsNull() {
            _c1DataRow.SetFieldValueNull(6);
        }
        
        public static string FieldNameContainerServings {
            get {
                return "ContainerServings";
            }
        }
        
        /// <summary>
        /// Column at ordinal 7, cast to string; test IsNotesNull before reading when notes may be
        /// absent.
        /// </summary>
        public string Notes {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
            }
            set {
                _c1DataRow.SetFieldValue(7, value);
            }
        }
        
        public bool IsNotesNull() {
            return _c1DataRow.IsFieldValueNull(7);
        }
        
        public void SetNotesNull() {
            _c1DataRow.SetFieldValueNull(7);
        }
        
        public static string FieldNameNotes {
            get {
                return "Notes";
            }
        }
        
        /// <summary>
        /// Column at ordinal 8, a string like Notes but at a separate ordinal.
        /// </summary>
        public string ShoppingItemName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(8)));
            }
            set {
                _c1DataRow.SetFieldValue(8, value);
            }
        }
        
        public bool IsShoppingItemNameNull() {
            return _c1DataRow.IsFieldValueNull(8);
        }
        
        public void SetShoppingItemNameNull() {
            _c1DataRow.SetFieldValueNull(8);
        }
        
        public static string FieldNameShoppingItemName {
            get {
                return "ShoppingItemName";
            }
        }
        
        /// <summary>
        /// Column at ordinal 9, the highest ordinal in this class, kept as a string.
        /// </summary>
        public string BarCode {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(9)));
            }
            set {
                _c1DataRow.SetFieldValue(9, value);
            }
        }
        
        public bool IsBarCodeNull() {
            return _c1DataRow.IsFieldValueNull(9);
        }
        
        public void SetBarCodeNull() {
            _c1DataRow.SetFieldValueNull(9);
        }
        
        public static string FieldNameBarCode {
            get {
                return "BarCode";
            }
        }
        
        /// <summary>
        /// Wraps each Supl_ItemCost child in a new array of equal length; no children gives a
        /// zero-length array.
        /// </summary>
        public Supl_ItemCostRow[] GetSupl_ItemCostRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("ShoppingItems - Supl_ItemCost");
            int count = rs.Length;
            Supl_ItemCostRow[] objs = new Supl_ItemCostRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new Supl_ItemCostRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameShoppingItems___Supl_ItemCost {
            get {
                return "ShoppingItems - Supl_ItemCost";
            }
        }
        
        /// <summary>
        /// Climbs the relation to the Supplements parent and returns null when none is linked. This
        /// class keeps that relation string only inside this method and exposes no RelationName
        /// property for it.
        /// </summary>
        public SupplementsRow GetSupplementsRow() {
            C1DataRow r = _c1DataRow.GetParentRow("Supplements - ShoppingItems");
            if ((r == null)) {
                return null;
            }
            else {
                return new SupplementsRow(r);
            }
        }
    }
    
    /// <summary>
    /// Wraps a SupEvent_Athlete_Info row with five columns at ordinals 0 to 4, and is the parent in
    /// two relations.
    /// </summary>
    public class SupEvent_Athlete_InfoRow {
        
        private C1DataRow _c1DataRow;
        
        internal SupEvent_Athlete_InfoRow(C1DataRow c1DataRow)  {
            this._c1DataRow = c1DataRow;
        }

        public static SupEvent_Athlete_InfoRow Obj(C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "SupEvent_Athlete_Info") == false))) {
                return null;
            }
            else {
                return new SupEvent_Athlete_InfoRow(c1DataRow);
            }
        }
        
        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "SupEvent_Athlete_Info";
            }
        }
        
        /// <summary>
        /// Column at ordinal 0, unboxed to int; SupEvent_AthleteCostRow also keeps a
        /// TestGroupSubjectKey at ordinal 0.
        /// </summary>
        public int TestGroupSubjectKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsTestGroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetTestGroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }
        
        public string AthleteName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsAthleteNameNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetAthleteNameNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        public static string FieldNameAthleteName {
            get {
                return "AthleteName";
            }
        }
        
        public string TestGroupName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
            }
            set {
                _c1DataRow.SetFieldValue(2, value);
            }
        }
        
        public bool IsTestGroupNameNull() {
            return _c1DataRow.IsFieldValueNull(2);
        }
        
        public void SetTestGroupNameNull() {
            _c1DataRow.SetFieldValueNull(2);
        }
        
        public static string FieldNameTestGroupName {
            get {
                return "TestGroupName";
            }
        }
        
        /// <summary>
        /// Column at ordinal 3, unboxed to DateTime; test IsGroup_Start_DateNull before reading
        /// when the date may be missing.
        /// </summary>
        public System.DateTime Group_Start_Date {
            get {
                return (System.DateTime)(_c1DataRow.GetFieldValueNotNull(3));
            }
            set {
                _c1DataRow.SetFieldValue(3, value);
            }
        }
        
        public bool IsGroup_Start_DateNull() {
            return _c1DataRow.IsFieldValueNull(3);
        }
        
        public void SetGroup_Start_DateNull() {
            _c1DataRow.SetFieldValueNull(3);
        }
        
        /// <summary>
        /// This string has spaces where the property name has underscores, so any lookup by column
        /// name must use this value rather than the property's name.
        /// </summary>
        public static string FieldNameGroup_Start_Date {
            get {
                return "Group Start Date";
            }
        }
        
        public string StudyName {
            get {
                return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
            }
            set {
                _c1DataRow.SetFieldValue(4, value);
            }
        }
        
        public bool IsStudyNameNull() {
            return _c1DataRow.IsFieldValueNull(4);
        }
        
        public void SetStudyNameNull() {
            _c1DataRow.SetFieldValueNull(4);
        }
        
        public static string FieldNameStudyName {
            get {
                return "StudyName";
            }
        }
        
        /// <summary>
        /// Wraps the SupEvent_AthleteCost children in order; a zero-length array means none are
        /// linked.
        /// </summary>
        public SupEvent_AthleteCostRow[] GetSupEvent_AthleteCostRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("SupEvent_Athlete_Info - SupEvent_AthleteCost");
            int count = rs.Length;
            SupEvent_AthleteCostRow[] objs = new SupEvent_AthleteCostRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new SupEvent_AthleteCostRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameSupEvent_Athlete_Info___SupEvent_AthleteCost {
            get {
                return "SupEvent_Athlete_Info - SupEvent_AthleteCost";
            }
        }
        
        /// <summary>
        /// Wraps each SupplementEvents child with the internal constructor, so no rowset check runs
        /// on these rows.
        /// </summary>
        public SupplementEventsRow[] GetSupplementEventsRows() {
            C1DataRow[] rs = _c1DataRow.GetChildRows("SupEvent_Athlete_Info - SupplementEvents");
            int count = rs.Length;
            SupplementEventsRow[] objs = new SupplementEventsRow[unchecked((uint)(count))];
            for (int i = 0; (i < count); i = (i + 1)) {
                objs[i] = new SupplementEventsRow(rs[i]);
            }
            return objs;
        }
        
        public static string RelationNameSupEvent_Athlete_Info___SupplementEvents {
            get {
                return "SupEvent_Athlete_Info - SupplementEvents";
            }
        }
    }
    
    /// <summary>
    /// Wraps a two-column SupEvent_AthleteCost row, at ordinals 0 and 1, and navigates upward to
    /// its SupEvent_Athlete_Info parent.
    /// </summary>
    public class SupEvent_AthleteCostRow {
        
        private C1DataRow _c1DataRow;
        
        internal SupEvent_AthleteCostRow(C1DataRow c1DataRow)  {
            this._c1DataRow = c1DataRow;
        }

        public static SupEvent_AthleteCostRow Obj(C1DataRow c1DataRow) {
            if (((c1DataRow == null) 
                        || (c1DataRow.CheckFullRowsetName("", "SupEvent_AthleteCost") == false))) {
                return null;
            }
            else {
                return new SupEvent_AthleteCostRow(c1DataRow);
            }
        }
        
        public C1DataRow Row {
            get {
                return _c1DataRow;
            }
        }
        
        public static string TableName {
            get {
                return "SupEvent_AthleteCost";
            }
        }
        
        public int TestGroupSubjectKey {
            get {
                return (int)_c1DataRow.GetFieldValueNotNull(0);
            }
            set {
                _c1DataRow.SetFieldValue(0, value);
            }
        }
        
        public bool IsTestGroupSubjectKeyNull() {
            return _c1DataRow.IsFieldValueNull(0);
        }
        
        public void SetTestGroupSubjectKeyNull() {
            _c1DataRow.SetFieldValueNull(0);
        }
        
        public static string FieldNameTestGroupSubjectKey {
            get {
                return "TestGroupSubjectKey";
            }
        }
        
        /// <summary>
        /// Column at ordinal 1, unboxed to double. A value stored as float or decimal would fail
        /// this cast even though it could convert.
        /// </summary>
        public double Supplement_Cost {
            get {
                return (double)(_c1DataRow.GetFieldValueNotNull(1));
            }
            set {
                _c1DataRow.SetFieldValue(1, value);
            }
        }
        
        public bool IsSupplement_CostNull() {
            return _c1DataRow.IsFieldValueNull(1);
        }
        
        public void SetSupplement_CostNull() {
            _c1DataRow.SetFieldValueNull(1);
        }
        
        /// <summary>
        /// As with Group Start Date, the column name has a space while the property uses an
        /// underscore; name-based code must use this string.
        /// </summary>
        public static string FieldNameSupplement_Cost {
            get {
                return "Supplement Cost";
            }
        }
        
        /// <summary>
        /// Uses the relation string that SupEvent_Athlete_InfoRow publishes for its cost children,
        /// and returns null when there is no parent row.
        /// </summary>
        public SupEvent_Athlete_InfoRow GetSupEvent_Athlete_InfoRow() {
            C1DataRow r = _c1DataRow.GetParentRow("SupEvent_Athlete_Info - SupEvent_AthleteCost");
            if ((r == null)) {
                return null;
            }
            else {
                return new SupEvent_Athlete_InfoRow(r);
            }
        }
    }
}
