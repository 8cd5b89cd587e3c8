/*
 * Typed wrappers over the rows of the ds_nutrients rowsets. Each class holds one C1DataRow and
 * exposes its columns as properties that read and write by column ordinal, with a null test method
 * and a null set method for each column. A wrapper comes either from the static Obj factory, which
 * returns null unless the row's full rowset name matches the class, or from another wrapper's
 * parent and child navigation methods, which build wrappers straight from related rows. Relations
 * are looked up by name strings such as "Nutrients - NutrientBloodTypes", so the parent side and
 * the child side of a relation must use identical text. Static FieldName, TableViewName and
 * RelationName properties return those names as strings for code that addresses the data by name.
 */
namespace obdalia.DataObjects.ds_nutrients {
    
    
    /// <summary>
    /// Wraps a Nutr_Ingredients row, with IngredientKey at ordinal 0 and the description at ordinal
    /// 1. The properties index by position, so they only line up with the data while the rowset
    /// keeps that column order.
    /// </summary>
    public class Nutr_IngredientsRow {

      /// <summary>
      /// No copy of the values is kept here; each property get or set calls straight into this row.
      /// </summary>
      private C1.Data.C1DataRow _c1DataRow;

      /// <summary>
      /// Runs no rowset check, so code inside the assembly that calls it directly must already hold
      /// a Nutr_Ingredients row; outside code has to go through Obj.
      /// </summary>
      internal Nutr_IngredientsRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      /// <summary>
      /// Returns null for a null row, and for a row whose full rowset name is not Nutr_Ingredients
      /// in ds_nutrients. For example, passing a Nutr_Manuf row gives null rather than a wrapper
      /// that reads the wrong columns, so callers test the result before use.
      /// </summary>
      public static Nutr_IngredientsRow Obj(C1.Data.C1DataRow c1DataRow) {
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("Nutr_Ingredients")) ? null : new Nutr_IngredientsRow(c1DataRow);
      }

      /// <summary>
      /// Returns the same row that was wrapped, so callers can reach C1DataRow members that the
      /// typed properties do not cover.
      /// </summary>
      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      /// <summary>
      /// Same text as the rowset name that Obj checks.
      /// </summary>
      public static string TableViewName {
        get {
          return "Nutr_Ingredients";
        }
      }

      /// <summary>
      /// The getter unboxes the stored object straight to int, so a boxed value of any other type,
      /// such as a long, throws InvalidCastException. Call IsIngredientKeyNull first when the
      /// column may be empty.
      /// </summary>
      public int IngredientKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
        }
        set {
          _c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsIngredientKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
      }

      /// <summary>
      /// Clearing the column needs this call, because the int setter has no way to pass null.
      /// </summary>
      public void SetIngredientKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameIngredientKey {
        get {
          return ("IngredientKey");
        }
      }

      public string Ingredient_Desc {
        get {
          // A null reference passes the string cast, but any stored object that is not a string
          // throws InvalidCastException; test IsIngredient_DescNull first when the column may be
          // empty.
          return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsIngredient_DescNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetIngredient_DescNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      /// <summary>
      /// The column name contains a space while the property uses an underscore, so lookups by
      /// column name must use this string, not the property name.
      /// </summary>
      public static string FieldNameIngredient_Desc {
        get {
          return ("Ingredient Desc");
        }
      }
    }

    /// <summary>
    /// Wraps a Nutr_Manuf row with ManufacturerKey at ordinal 0 and ManufacturerDesc at ordinal 1,
    /// in the same shape as Nutr_IngredientsRow.
    /// </summary>
    public class Nutr_ManufRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal Nutr_ManufRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static Nutr_ManufRow Obj(C1.Data.C1DataRow c1DataRow) {
        // Checks against Nutr_Manuf in ds_nutrients; a null result means the row was null or
        // belongs to another rowset.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("Nutr_Manuf")) ? null : new Nutr_ManufRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "Nutr_Manuf";
        }
      }

      public int ManufacturerKey {
        get {
          // Ordinal 0, unboxed to int; pair reads with IsManufacturerKeyNull when the key may be
          // unset.
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
        }
        set {
          _c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsManufacturerKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
      }

      public void SetManufacturerKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameManufacturerKey {
        get {
          return ("ManufacturerKey");
        }
      }

      public string ManufacturerDesc {
        get {
          return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsManufacturerDescNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetManufacturerDescNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      /// <summary>
      /// Here the column name matches the property name exactly, unlike the spaced names on some
      /// other classes.
      /// </summary>
      public static string FieldNameManufacturerDesc {
        get {
          return ("ManufacturerDesc");
        }
      }
    }

    /// <summary>
    /// Wraps a Nutr_Preparation row, with PreparationMethodKey at ordinal 0 and
    /// PreparationMethodDesc at ordinal 1.
    /// </summary>
    public class Nutr_PreparationRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal Nutr_PreparationRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static Nutr_PreparationRow Obj(C1.Data.C1DataRow c1DataRow) {
        // Returns a wrapper only for a non-null row whose full rowset name is Nutr_Preparation in
        // ds_nutrients.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("Nutr_Preparation")) ? null : new Nutr_PreparationRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "Nutr_Preparation";
        }
      }

      public int PreparationMethodKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
        }
        set {
          _c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsPreparationMethodKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
      }

      public void SetPreparationMethodKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNamePreparationMethodKey {
        get {
          return ("PreparationMethodKey");
        }
      }

      public string PreparationMethodDesc {
        get {
          return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          // A null reference written here goes straight to SetFieldValue;
          // SetPreparationMethodDescNull is the dedicated call for clearing the column.
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsPreparationMethodDescNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetPreparationMethodDescNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNamePreparationMethodDesc {
        get {
          return ("PreparationMethodDesc");
        }
      }
    }

    /// <summary>
    /// Wraps a Nutr_Types row with four columns at ordinals 0 to 3: NutritionTypeKey,
    /// NutritientGroupDesc, NutrientTypeDesc and Type_Desc. The first three match
    /// NutrientTypes_InfoRow by name and ordinal, but this class has no relation navigation.
    /// </summary>
    public class Nutr_TypesRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal Nutr_TypesRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static Nutr_TypesRow Obj(C1.Data.C1DataRow c1DataRow) {
        // Rejects null rows and rows from any rowset other than Nutr_Types, returning null in both
        // cases.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("Nutr_Types")) ? null : new Nutr_TypesRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "Nutr_Types";
        }
      }

      public int NutritionTypeKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
        }
        set {
          _c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsNutritionTypeKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
      }

      public void SetNutritionTypeKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameNutritionTypeKey {
        get {
          return ("NutritionTypeKey");
        }
      }

      public string NutritientGroupDesc {
        get {
          // Ordinal 1; the column name returned by FieldNameNutritientGroupDesc is the same text
          // as the property name.
          return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsNutritientGroupDescNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetNutritientGroupDescNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameNutritientGroupDesc {
        get {
          return ("NutritientGroupDesc");
        }
      }

      public string NutrientTypeDesc {
        get {
          return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
        }
        set {
          _c1DataRow.SetFieldValue(2, value);
        }
      }

      public bool IsNutrientTypeDescNull() {
        return _c1DataRow.IsFieldValueNull(2);
      }

      public void SetNutrientTypeDescNull() {
        _c1DataRow.SetFieldValueNull(2);
      }

      public static string FieldNameNutrientTypeDesc {
        get {
          return ("NutrientTypeDesc");
        }
      }

      public string Type_Desc {
        get {
          // Ordinal 3 is the column named "Type Desc" with a space, as FieldNameType_Desc returns.
          return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
        }
        set {
          _c1DataRow.SetFieldValue(3, value);
        }
      }

      public bool IsType_DescNull() {
        return _c1DataRow.IsFieldValueNull(3);
      }

      public void SetType_DescNull() {
        _c1DataRow.SetFieldValueNull(3);
      }

      public static string FieldNameType_Desc {
        get {
          return ("Type Desc");
        }
      }
    }

    /// <summary>
    /// Wraps a Nutr_UOMserving row, with UOMKey at ordinal 0 and UOMDesc at ordinal 1.
    /// </summary>
    public class Nutr_UOMservingRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal Nutr_UOMservingRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static Nutr_UOMservingRow Obj(C1.Data.C1DataRow c1DataRow) {
        // Only a non-null row whose full rowset name is Nutr_UOMserving yields a wrapper; anything
        // else gives null.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("Nutr_UOMserving")) ? null : new Nutr_UOMservingRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "Nutr_UOMserving";
        }
      }

      public int UOMKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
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
          return ("UOMKey");
        }
      }

      public string UOMDesc {
        get {
          return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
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
          return ("UOMDesc");
        }
      }
    }

    /// <summary>
    /// Wraps a NutrientBloodTypes row holding four int keys at ordinals 0 to 3. It navigates to its
    /// Nutrients parent through the "Nutrients - NutrientBloodTypes" relation.
    /// </summary>
    public class NutrientBloodTypesRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal NutrientBloodTypesRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static NutrientBloodTypesRow Obj(C1.Data.C1DataRow c1DataRow) {
        // A null return means the row was null or came from a rowset other than
        // NutrientBloodTypes.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("NutrientBloodTypes")) ? null : new NutrientBloodTypesRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "NutrientBloodTypes";
        }
      }

      public int NutrientBloodTypeKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
        }
        set {
          _c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsNutrientBloodTypeKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
      }

      public void SetNutrientBloodTypeKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameNutrientBloodTypeKey {
        get {
          return ("NutrientBloodTypeKey");
        }
      }

      public int NutrientKey {
        get {
          // Ordinal 1; like every key in this class it is read by unboxing to int, so the matching
          // null test guards the read.
          return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsNutrientKeyNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetNutrientKeyNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameNutrientKey {
        get {
          return ("NutrientKey");
        }
      }

      public int ComplianceKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
        }
        set {
          _c1DataRow.SetFieldValue(2, value);
        }
      }

      public bool IsComplianceKeyNull() {
        return _c1DataRow.IsFieldValueNull(2);
      }

      public void SetComplianceKeyNull() {
        _c1DataRow.SetFieldValueNull(2);
      }

      public static string FieldNameComplianceKey {
        get {
          return ("ComplianceKey");
        }
      }

      public int BloodTypeKey {
        get {
          // Ordinal 3, the last column this wrapper maps.
          return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
        }
        set {
          _c1DataRow.SetFieldValue(3, value);
        }
      }

      public bool IsBloodTypeKeyNull() {
        return _c1DataRow.IsFieldValueNull(3);
      }

      public void SetBloodTypeKeyNull() {
        _c1DataRow.SetFieldValueNull(3);
      }

      public static string FieldNameBloodTypeKey {
        get {
          return ("BloodTypeKey");
        }
      }

      /// <summary>
      /// Looks up the parent by relation name and wraps it with the NutrientsRow constructor,
      /// skipping the rowset check in Obj. Returns null when no parent row comes back. The relation
      /// text must match RelationNameNutrients___NutrientBloodTypes on NutrientsRow.
      /// </summary>
      public NutrientsRow GetNutrientsRow() {
        C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Nutrients - NutrientBloodTypes");
        return parentRow == null ? null : new NutrientsRow(parentRow);
      }
    }

    /// <summary>
    /// Wraps a Nutrients row, with NutrientKey, NutrientDesc, ActiveFlag, NutrientTypeKey and
    /// NutrientCode at ordinals 0 to 4. NutrientTypes_Info is its parent, and Ingredients,
    /// NutrientBloodTypes and Nutr_NutrInfo rows are its children.
    /// </summary>
    public class NutrientsRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal NutrientsRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static NutrientsRow Obj(C1.Data.C1DataRow c1DataRow) {
        // Returns a wrapper only when the row is non-null and its full rowset name is Nutrients in
        // ds_nutrients.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("Nutrients")) ? null : new NutrientsRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "Nutrients";
        }
      }

      public int NutrientKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
        }
        set {
          _c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsNutrientKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
      }

      public void SetNutrientKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameNutrientKey {
        get {
          return ("NutrientKey");
        }
      }

      public string NutrientDesc {
        get {
          return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsNutrientDescNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetNutrientDescNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameNutrientDesc {
        get {
          return ("NutrientDesc");
        }
      }

      public bool ActiveFlag {
        get {
          // The getter unboxes to bool, so a stored 0 or 1 integer throws rather than converting;
          // true and false must be stored as bool, which this setter does.
          return ((bool)(_c1DataRow.GetFieldValueNotNull(2)));
        }
        set {
          _c1DataRow.SetFieldValue(2, value);
        }
      }

      public bool IsActiveFlagNull() {
        return _c1DataRow.IsFieldValueNull(2);
      }

      public void SetActiveFlagNull() {
        _c1DataRow.SetFieldValueNull(2);
      }

      public static string FieldNameActiveFlag {
        get {
          return ("ActiveFlag");
        }
      }

      public int NutrientTypeKey {
        get {
          // Ordinal 3, read by unboxing to int.
          return ((int)(_c1DataRow.GetFieldValueNotNull(3)));
        }
        set {
          _c1DataRow.SetFieldValue(3, value);
        }
      }

      public bool IsNutrientTypeKeyNull() {
        return _c1DataRow.IsFieldValueNull(3);
      }

      public void SetNutrientTypeKeyNull() {
        _c1DataRow.SetFieldValueNull(3);
      }

      public static string FieldNameNutrientTypeKey {
        get {
          return ("NutrientTypeKey");
        }
      }

      public string NutrientCode {
        get {
          // Ordinal 4, the last column; a null reference passes the string cast, but any other
          // non-string object throws.
          return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
        }
        set {
          _c1DataRow.SetFieldValue(4, value);
        }
      }

      public bool IsNutrientCodeNull() {
        return _c1DataRow.IsFieldValueNull(4);
      }

      public void SetNutrientCodeNull() {
        _c1DataRow.SetFieldValueNull(4);
      }

      public static string FieldNameNutrientCode {
        get {
          return ("NutrientCode");
        }
      }

      /// <summary>
      /// Fetches child rows over "Nutrients - Ingredients" and wraps each one in order, giving an
      /// array of the same length. When GetChildRows gives an empty array, n is 0, the loop does
      /// not run, and an empty array is returned.
      /// </summary>
      public IngredientsRow[] GetIngredientsRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(("Nutrients - Ingredients"));
        int i;
        int n = childRows.Length;
        IngredientsRow[] re = new IngredientsRow[n];
        for (i = 0; (i < n); i = (i + 1)) {
          re[i] = new IngredientsRow(childRows[i]);
        }
        return re;
      }

      /// <summary>
      /// The property name writes the " - " of the relation name as three underscores; the returned
      /// text matches the string in GetIngredientsRows.
      /// </summary>
      public static string RelationNameNutrients___Ingredients {
        get {
          return ("Nutrients - Ingredients");
        }
      }

      /// <summary>
      /// Child side of the relation that NutrientBloodTypesRow.GetNutrientsRow walks upward. Both
      /// pass "Nutrients - NutrientBloodTypes", so renaming the relation means changing both
      /// strings and this property's text.
      /// </summary>
      public NutrientBloodTypesRow[] GetNutrientBloodTypesRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(("Nutrients - NutrientBloodTypes"));
        int i;
        int n = childRows.Length;
        NutrientBloodTypesRow[] re = new NutrientBloodTypesRow[n];
        for (i = 0; (i < n); i = (i + 1)) {
          re[i] = new NutrientBloodTypesRow(childRows[i]);
        }
        return re;
      }

      public static string RelationNameNutrients___NutrientBloodTypes {
        get {
          return ("Nutrients - NutrientBloodTypes");
        }
      }

      /// <summary>
      /// Wraps each child of "Nutrients - Nutr_NutrInfo" through the constructor, so no rowset
      /// check runs on the child rows.
      /// </summary>
      public Nutr_NutrInfoRow[] GetNutr_NutrInfoRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(("Nutrients - Nutr_NutrInfo"));
        int i;
        int n = childRows.Length;
        Nutr_NutrInfoRow[] re = new Nutr_NutrInfoRow[n];
        for (i = 0; (i < n); i = (i + 1)) {
          re[i] = new Nutr_NutrInfoRow(childRows[i]);
        }
        return re;
      }

      public static string RelationNameNutrients___Nutr_NutrInfo {
        get {
          return ("Nutrients - Nutr_NutrInfo");
        }
      }

      /// <summary>
      /// Walks up "NutrientTypes_Info - Nutrients", the reverse of
      /// NutrientTypes_InfoRow.GetNutrientsRows, and returns null when there is no parent row.
      /// </summary>
      public NutrientTypes_InfoRow GetNutrientTypes_InfoRow() {
        C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("NutrientTypes_Info - Nutrients");
        return parentRow == null ? null : new NutrientTypes_InfoRow(parentRow);
      }
    }

    /// <summary>
    /// Wraps a NutrientTypes_Info row, with NutritionTypeKey, NutritientGroupDesc and
    /// NutrientTypeDesc at ordinals 0 to 2, and lists its Nutrients children.
    /// </summary>
    public class NutrientTypes_InfoRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal NutrientTypes_InfoRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static NutrientTypes_InfoRow Obj(C1.Data.C1DataRow c1DataRow) {
        // Null comes back for a null row or one outside the NutrientTypes_Info rowset.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("NutrientTypes_Info")) ? null : new NutrientTypes_InfoRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "NutrientTypes_Info";
        }
      }

      public int NutritionTypeKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
        }
        set {
          _c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsNutritionTypeKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
      }

      public void SetNutritionTypeKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameNutritionTypeKey {
        get {
          return ("NutritionTypeKey");
        }
      }

      public string NutritientGroupDesc {
        get {
          return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsNutritientGroupDescNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetNutritientGroupDescNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameNutritientGroupDesc {
        get {
          return ("NutritientGroupDesc");
        }
      }

      public string NutrientTypeDesc {
        get {
          return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
        }
        set {
          _c1DataRow.SetFieldValue(2, value);
        }
      }

      public bool IsNutrientTypeDescNull() {
        return _c1DataRow.IsFieldValueNull(2);
      }

      public void SetNutrientTypeDescNull() {
        _c1DataRow.SetFieldValueNull(2);
      }

      public static string FieldNameNutrientTypeDesc {
        get {
          return ("NutrientTypeDesc");
        }
      }

      /// <summary>
      /// Returns one NutrientsRow per child row, in the order GetChildRows yields them. For
      /// example, three child rows give a three-element array whose index 0 wraps the first child.
      /// </summary>
      public NutrientsRow[] GetNutrientsRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(("NutrientTypes_Info - Nutrients"));
        int i;
        int n = childRows.Length;
        NutrientsRow[] re = new NutrientsRow[n];
        for (i = 0; (i < n); i = (i + 1)) {
          re[i] = new NutrientsRow(childRows[i]);
        }
        return re;
      }

      /// <summary>
      /// Must stay identical to the string passed in GetNutrientsRows here and in
      /// NutrientsRow.GetNutrientTypes_InfoRow.
      /// </summary>
      public static string RelationNameNutrientTypes_Info___Nutrients {
        get {
          return ("NutrientTypes_Info - Nutrients");
        }
      }
    }

    /// <summary>
    /// Wraps a ShopList_ItemCost row, with ShoppingItemKey at ordinal 0 and the "Max Price" column
    /// at ordinal 1. It can navigate up to its ShoppingItems parent.
    /// </summary>
    public class ShopList_ItemCostRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal ShopList_ItemCostRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static ShopList_ItemCostRow Obj(C1.Data.C1DataRow c1DataRow) {
        // Returns null unless the row is non-null and belongs to ShopList_ItemCost in
        // ds_nutrients.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("ShopList_ItemCost")) ? null : new ShopList_ItemCostRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "ShopList_ItemCost";
        }
      }

      public int ShoppingItemKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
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
          return ("ShoppingItemKey");
        }
      }

      public decimal Max_Price {
        get {
          // The getter unboxes to decimal, so a price stored as a double such as 2.5 throws
          // instead of converting. Writing through this setter stores a boxed decimal, which reads
          // back correctly.
          return ((decimal)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsMax_PriceNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetMax_PriceNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      /// <summary>
      /// The column name contains a space, while the property uses an underscore.
      /// </summary>
      public static string FieldNameMax_Price {
        get {
          return ("Max Price");
        }
      }

      /// <summary>
      /// Parent lookup over "ShoppingItems - ShopList_ItemCost", the same text
      /// GetShopList_ItemCostRows uses from the other side; returns null when no parent row comes
      /// back.
      /// </summary>
      public ShoppingItemsRow GetShoppingItemsRow() {
        C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("ShoppingItems - ShopList_ItemCost");
        return parentRow == null ? null : new ShoppingItemsRow(parentRow);
      }
    }

    /// <summary>
    /// Wraps a ShoppingItems row with ten columns at ordinals 0 to 9, from ShoppingItemKey to
    /// BarCode. It is a child of Nutr_FoodItemInfo and a parent of ShopList_ItemCost rows.
    /// </summary>
    public class ShoppingItemsRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal ShoppingItemsRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static ShoppingItemsRow Obj(C1.Data.C1DataRow c1DataRow) {
        // A wrapper is built only for a non-null row whose full rowset name is ShoppingItems.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("ShoppingItems")) ? null : new ShoppingItemsRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "ShoppingItems";
        }
      }

      public int ShoppingItemKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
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
          return ("ShoppingItemKey");
        }
      }

      public int IngredientKey {
        get {
          // Ordinal 1; the same column name, IngredientKey, appears at ordinal 0 of
          // Nutr_IngredientsRow, so the same field sits at different positions in the two
          // wrappers.
          return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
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
          return ("IngredientKey");
        }
      }

      public int SupplementKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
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
          return ("SupplementKey");
        }
      }

      public bool ActiveFlag {
        get {
          // Ordinal 3, unboxed to bool, so a stored integer flag throws on read.
          return ((bool)(_c1DataRow.GetFieldValueNotNull(3)));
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
          return ("ActiveFlag");
        }
      }

      public int DfltStorageLocationKey {
        get {
          // Ordinal 4; the int keys here cannot hold null, so an unset key can only be told apart
          // from a real one through its Is...Null method.
          return ((int)(_c1DataRow.GetFieldValueNotNull(4)));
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
          return ("DfltStorageLocationKey");
        }
      }

      public int ContainerKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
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
          return ("ContainerKey");
        }
      }

      public float ContainerServings {
        get {
          // Unboxed as float, so the column must hold a single-precision value; a boxed double
          // such as 1.5 throws InvalidCastException on read.
          return ((float)(_c1DataRow.GetFieldValueNotNull(6)));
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
          return ("ContainerServings");
        }
      }

      public string Notes {
        get {
          // Ordinal 7; the getter's string cast accepts a null reference but rejects any other
          // type.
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
          return ("Notes");
        }
      }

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
          return ("ShoppingItemName");
        }
      }

      public string BarCode {
        get {
          // Ordinal 9, the last column this wrapper maps.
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
          return ("BarCode");
        }
      }

      /// <summary>
      /// Parent over "Nutr_FoodItemInfo - ShoppingItems", wrapped with the Nutr_FoodItemInfoRow
      /// constructor; returns null when the row has no parent.
      /// </summary>
      public Nutr_FoodItemInfoRow GetNutr_FoodItemInfoRow() {
        C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Nutr_FoodItemInfo - ShoppingItems");
        return parentRow == null ? null : new Nutr_FoodItemInfoRow(parentRow);
      }

      /// <summary>
      /// Child rows over "ShoppingItems - ShopList_ItemCost", each wrapped in order; an empty child
      /// set gives a zero-length array.
      /// </summary>
      public ShopList_ItemCostRow[] GetShopList_ItemCostRows() {
        C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows(("ShoppingItems - ShopList_ItemCost"));
        int i;
        int n = childRows.Length;
        ShopList_ItemCostRow[] re = new ShopList_ItemCostRow[n];
        for (i = 0; (i < n); i = (i + 1)) {
          re[i] = new ShopList_ItemCostRow(childRows[i]);
        }
        return re;
      }

      public static string RelationNameShoppingItems___ShopList_ItemCost {
        get {
          return ("ShoppingItems - ShopList_ItemCost");
        }
      }
    }

    /// <summary>
    /// Wraps a Nutr_NutrInfo row, with NutrientKey at ordinal 0 and Nutrient at ordinal 1, and
    /// navigates up to Nutrients.
    /// </summary>
    public class Nutr_NutrInfoRow {

      private C1.Data.C1DataRow _c1DataRow;

      internal Nutr_NutrInfoRow(C1.Data.C1DataRow c1DataRow) {
        _c1DataRow = c1DataRow;
      }

      public static Nutr_NutrInfoRow Obj(C1.Data.C1DataRow c1DataRow) {
        // Returns null for a null row or one whose full rowset name is not Nutr_NutrInfo.
        return c1DataRow == null || !c1DataRow.CheckFullRowsetName("ds_nutrients", ("Nutr_NutrInfo")) ? null : new Nutr_NutrInfoRow(c1DataRow);
      }

      public C1.Data.C1DataRow Row {
        get {
          return _c1DataRow;
        }
      }

      public static string TableViewName {
        get {
          return "Nutr_NutrInfo";
        }
      }

      public int NutrientKey {
        get {
          return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
        }
        set {
          _c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsNutrientKeyNull() {
        return _c1DataRow.IsFieldValueNull(0);
      }

      public void SetNutrientKeyNull() {
        _c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameNutrientKey {
        get {
          return ("NutrientKey");
        }
      }

      public string Nutrient {
        get {
          // Ordinal 1 holds a string named Nutrient, kept separate from NutrientsRow.NutrientDesc;
          // nothing here copies one to the other.
          return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
        }
        set {
          _c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsNutrientNull() {
        return _c1DataRow.IsFieldValueNull(1);
      }

      public void SetNutrientNull() {
        _c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameNutrient {
        get {
          return ("Nutrient");
        }
      }

      /// <summary>
      /// Reverse of NutrientsRow.GetNutr_NutrInfoRows over "Nutrients - Nutr_NutrInfo"; returns
      /// null when GetParentRow gives null.
      /// </summary>
      public NutrientsRow GetNutrientsRow() {
        C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Nutrients - Nutr_NutrInfo");
        return parentRow == null ? null : new NutrientsRow(parentRow);
      }
    }
}
