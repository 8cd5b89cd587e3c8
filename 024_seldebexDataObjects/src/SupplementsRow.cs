/*
 * Wraps one row of the Supplements rowset in typed members, so callers work with its 22 columns
 * and eight child relations without indexes or casts. Obj is the public entry: it returns a
 * wrapper only for a non-null row whose rowset name matches, while the constructor stays internal.
 * Every column follows one pattern: a property that unboxes or boxes the value at a fixed ordinal,
 * an Is...Null test, a Set...Null call and a static name string. Each Get...Rows method fetches
 * the children under a named relation and wraps them one by one, and a matching static property
 * gives that relation's name.
 */
namespace seldebex.DataObjects
{
public class SupplementsRow
{
/// <summary>
/// The wrapped row. Every accessor reads and writes through it, and Row hands back the same
/// reference, so edits made through either path change the same row.
/// </summary>
private C1.Data.C1DataRow _c1DataRow;
internal SupplementsRow(C1.Data.C1DataRow row)
{
_c1DataRow = row;
}
public static SupplementsRow Obj(C1.Data.C1DataRow r)
{
// Both a null row and a row from a different rowset give null, so a caller can pass any row and
// then test the result.
if (r == null || !r.CheckFullRowsetName("", "Supplements"))
return null;
return new SupplementsRow(r);
}
/// <summary>
/// Exposes the underlying row for operations that the typed members do not wrap.
/// </summary>
public C1.Data.C1DataRow Row
{
get
{
return _c1DataRow;
}
}
public static string TableName
{
get
{
return "Supplements";
}
}
public int SupplementKey
{
get
{
// Ordinals 0 to 21 follow the rowset's column order. If the columns move, these indexes and the
// FieldName strings must change together, or a property will read another column.
return (int)(_c1DataRow.GetFieldValueNotNull(0));
}
set
{
_c1DataRow.SetFieldValue(0, (object)value);
}
}
public bool IsSupplementKeyNull()
{
return _c1DataRow.IsFieldValueNull(0);
}
public void SetSupplementKeyNull()
{
_c1DataRow.SetFieldValueNull(0);
}
public static string FieldNameSupplementKey
{
get
{
return "SupplementKey";
}
}
public string SupplementName
{
get
{
// This is a reference cast, not an unboxing, and it throws InvalidCastException if the stored
// value is of any type other than string.
return (string)(_c1DataRow.GetFieldValueNotNull(1));
}
set
{
_c1DataRow.SetFieldValue(1, (object)value);
}
}
public bool IsSupplementNameNull()
{
return _c1DataRow.IsFieldValueNull(1);
}
public void SetSupplementNameNull()
{
_c1DataRow.SetFieldValueNull(1);
}
public static string FieldNameSupplementName
{
get
{
return "SupplementName";
}
}
public bool SupplementActiveFlag
{
get
{
// Unboxing needs a boxed bool exactly, so check IsSupplementActiveFlagNull first when the flag may
// be unset.
return (bool)(_c1DataRow.GetFieldValueNotNull(2));
}
set
{
_c1DataRow.SetFieldValue(2, (object)value);
}
}
public bool IsSupplementActiveFlagNull()
{
return _c1DataRow.IsFieldValueNull(2);
}
public void SetSupplementActiveFlagNull()
{
_c1DataRow.SetFieldValueNull(2);
}
public static string FieldNameSupplementActiveFlag
{
get
{
return "SupplementActiveFlag";
}
}
public int ServingSizeUOMkey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(3));
}
set
{
_c1DataRow.SetFieldValue(3, (object)value);
}
}
public bool IsServingSizeUOMkeyNull()
{
return _c1DataRow.IsFieldValueNull(3);
}
public void SetServingSizeUOMkeyNull()
{
_c1DataRow.SetFieldValueNull(3);
}
public static string FieldNameServingSizeUOMkey
{
get
{
return "ServingSizeUOMkey";
}
}
public int SupplementTypeKey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(4));
}
set
{
_c1DataRow.SetFieldValue(4, (object)value);
}
}
public bool IsSupplementTypeKeyNull()
{
return _c1DataRow.IsFieldValueNull(4);
}
public void SetSupplementTypeKeyNull()
{
_c1DataRow.SetFieldValueNull(4);
}
public static string FieldNameSupplementTypeKey
{
get
{
return "SupplementTypeKey";
}
}
public int GlycemicIndex
{
get
{
// GlycemicIndex is unboxed as an int, so a stored 55 comes back as exactly 55, while any other
// boxed numeric type in this column makes the cast throw.
return (int)(_c1DataRow.GetFieldValueNotNull(5));
}
set
{
_c1DataRow.SetFieldValue(5, (object)value);
}
}
public bool IsGlycemicIndexNull()
{
return _c1DataRow.IsFieldValueNull(5);
}
public void SetGlycemicIndexNull()
{
_c1DataRow.SetFieldValueNull(5);
}
public static string FieldNameGlycemicIndex
{
get
{
return "GlycemicIndex";
}
}
public int ManufacturerKey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(6));
}
set
{
_c1DataRow.SetFieldValue(6, (object)value);
}
}
public bool IsManufacturerKeyNull()
{
return _c1DataRow.IsFieldValueNull(6);
}
public void SetManufacturerKeyNull()
{
_c1DataRow.SetFieldValueNull(6);
}
public static string FieldNameManufacturerKey
{
get
{
return "ManufacturerKey";
}
}
public string SupplementCode
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(7));
}
set
{
_c1DataRow.SetFieldValue(7, (object)value);
}
}
public bool IsSupplementCodeNull()
{
return _c1DataRow.IsFieldValueNull(7);
}
public void SetSupplementCodeNull()
{
_c1DataRow.SetFieldValueNull(7);
}
public static string FieldNameSupplementCode
{
get
{
return "SupplementCode";
}
}
public int SupplementMethodKey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(8));
}
set
{
_c1DataRow.SetFieldValue(8, (object)value);
}
}
public bool IsSupplementMethodKeyNull()
{
return _c1DataRow.IsFieldValueNull(8);
}
public void SetSupplementMethodKeyNull()
{
_c1DataRow.SetFieldValueNull(8);
}
public static string FieldNameSupplementMethodKey
{
get
{
return "SupplementMethodKey";
}
}
public int SupplementGroupKey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(9));
}
set
{
_c1DataRow.SetFieldValue(9, (object)value);
}
}
public bool IsSupplementGroupKeyNull()
{
return _c1DataRow.IsFieldValueNull(9);
}
public void SetSupplementGroupKeyNull()
{
_c1DataRow.SetFieldValueNull(9);
}
public static string FieldNameSupplementGroupKey
{
get
{
return "SupplementGroupKey";
}
}
public float ServingSize
{
get
{
// Unboxing to float needs a boxed Single. A boxed double such as 2.5 would throw
// InvalidCastException even though 2.5 fits in a float, so the column must hold single-precision
// values.
return (float)(_c1DataRow.GetFieldValueNotNull(10));
}
set
{
// The float is boxed as a Single before it is handed to the row, which keeps it readable by the
// getter's unboxing cast.
_c1DataRow.SetFieldValue(10, (object)value);
}
}
public bool IsServingSizeNull()
{
return _c1DataRow.IsFieldValueNull(10);
}
public void SetServingSizeNull()
{
_c1DataRow.SetFieldValueNull(10);
}
public static string FieldNameServingSize
{
get
{
return "ServingSize";
}
}
public float ServingMilligrams
{
get
{
return (float)(_c1DataRow.GetFieldValueNotNull(11));
}
set
{
_c1DataRow.SetFieldValue(11, (object)value);
}
}
public bool IsServingMilligramsNull()
{
return _c1DataRow.IsFieldValueNull(11);
}
public void SetServingMilligramsNull()
{
_c1DataRow.SetFieldValueNull(11);
}
public static string FieldNameServingMilligrams
{
get
{
return "ServingMilligrams";
}
}
public int ConserveMethodKey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(12));
}
set
{
_c1DataRow.SetFieldValue(12, (object)value);
}
}
public bool IsConserveMethodKeyNull()
{
return _c1DataRow.IsFieldValueNull(12);
}
public void SetConserveMethodKeyNull()
{
_c1DataRow.SetFieldValueNull(12);
}
public static string FieldNameConserveMethodKey
{
get
{
return "ConserveMethodKey";
}
}
public int BarscanCode
{
get
{
// BarscanCode is an int, so every code must fit within 2,147,483,647. Codes longer than ten
// digits, or codes whose leading zeros matter, do not survive this type.
return (int)(_c1DataRow.GetFieldValueNotNull(13));
}
set
{
_c1DataRow.SetFieldValue(13, (object)value);
}
}
public bool IsBarscanCodeNull()
{
return _c1DataRow.IsFieldValueNull(13);
}
public void SetBarscanCodeNull()
{
_c1DataRow.SetFieldValueNull(13);
}
public static string FieldNameBarscanCode
{
get
{
return "BarscanCode";
}
}
public string SupplementDesc
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(14));
}
set
{
_c1DataRow.SetFieldValue(14, (object)value);
}
}
public bool IsSupplementDescNull()
{
return _c1DataRow.IsFieldValueNull(14);
}
public void SetSupplementDescNull()
{
_c1DataRow.SetFieldValueNull(14);
}
public static string FieldNameSupplementDesc
{
get
{
return "SupplementDesc";
}
}
public string RecommendedUse
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(15));
}
set
{
_c1DataRow.SetFieldValue(15, (object)value);
}
}
public bool IsRecommendedUseNull()
{
return _c1DataRow.IsFieldValueNull(15);
}
public void SetRecommendedUseNull()
{
_c1DataRow.SetFieldValueNull(15);
}
public static string FieldNameRecommendedUse
{
get
{
return "RecommendedUse";
}
}
public string Warning
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(16));
}
set
{
_c1DataRow.SetFieldValue(16, (object)value);
}
}
public bool IsWarningNull()
{
return _c1DataRow.IsFieldValueNull(16);
}
public void SetWarningNull()
{
_c1DataRow.SetFieldValueNull(16);
}
public static string FieldNameWarning
{
get
{
return "Warning";
}
}
public string Theory
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(17));
}
set
{
_c1DataRow.SetFieldValue(17, (object)value);
}
}
public bool IsTheoryNull()
{
return _c1DataRow.IsFieldValueNull(17);
}
public void SetTheoryNull()
{
_c1DataRow.SetFieldValueNull(17);
}
public static string FieldNameTheory
{
get
{
return "Theory";
}
}
public string ScientificSupport
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(18));
}
set
{
_c1DataRow.SetFieldValue(18, (object)value);
}
}
public bool IsScientificSupportNull()
{
return _c1DataRow.IsFieldValueNull(18);
}
public void SetScientificSupportNull()
{
_c1DataRow.SetFieldValueNull(18);
}
public static string FieldNameScientificSupport
{
get
{
return "ScientificSupport";
}
}
public string Safety
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(19));
}
set
{
_c1DataRow.SetFieldValue(19, (object)value);
}
}
public bool IsSafetyNull()
{
return _c1DataRow.IsFieldValueNull(19);
}
public void SetSafetyNull()
{
_c1DataRow.SetFieldValueNull(19);
}
public static string FieldNameSafety
{
get
{
return "Safety";
}
}
public string Value
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(20));
}
set
{
// The property is named Value, while the setter's implicit parameter is value. Because C# is
// case-sensitive, this line stores the incoming argument, not the property.
_c1DataRow.SetFieldValue(20, (object)value);
}
}
public bool IsValueNull()
{
return _c1DataRow.IsFieldValueNull(20);
}
public void SetValueNull()
{
_c1DataRow.SetFieldValueNull(20);
}
public static string FieldNameValue
{
get
{
return "Value";
}
}
public string Reference
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(21));
}
set
{
_c1DataRow.SetFieldValue(21, (object)value);
}
}
public bool IsReferenceNull()
{
return _c1DataRow.IsFieldValueNull(21);
}
public void SetReferenceNull()
{
_c1DataRow.SetFieldValueNull(21);
}
public static string FieldNameReference
{
get
{
return "Reference";
}
}
public ShoppingItemsRow[] GetShoppingItemsRows()
{
// Children are looked up by relation name, which must equal the string returned by
// RelationNameSupplements___ShoppingItems below.
C1.Data.C1DataRow[] temp = _c1DataRow.GetChildRows("Supplements - ShoppingItems");
int length_temp = temp.Length;
// The array is sized to temp.Length, so an empty child array gives an empty result. With three
// children, three wrappers come back in the order GetChildRows returned them.
ShoppingItemsRow[] ret = new ShoppingItemsRow[(uint)length_temp];
// The counter is stepped through uint but stays equal to i + 1 for every index below length_temp,
// so each child is wrapped exactly once.
for (int i = 0; i < length_temp; i = (int)((uint)i + 1))
{
// Children are wrapped through the internal constructor, without the rowset check that Obj
// performs.
ret[i] = new ShoppingItemsRow(temp[i]);
}
return ret;
}
/// <summary>
/// The three underscores in the property name match the " - " separator of the relation name. This
/// string must equal the literal used in GetShoppingItemsRows.
/// </summary>
public static string RelationNameSupplements___ShoppingItems
{
get
{
return "Supplements - ShoppingItems";
}
}
public SupplementClaimsRow[] GetSupplementClaimsRows()
{
C1.Data.C1DataRow[] temp = _c1DataRow.GetChildRows("Supplements - SupplementClaims");
int length_temp = temp.Length;
SupplementClaimsRow[] ret = new SupplementClaimsRow[(uint)length_temp];
for (int i = 0; i < length_temp; i = (int)((uint)i + 1))
{
ret[i] = new SupplementClaimsRow(temp[i]);
}
return ret;
}
public static string RelationNameSupplements___SupplementClaims
{
get
{
return "Supplements - SupplementClaims";
}
}
public SupplementFactsRow[] GetSupplementFactsRows()
{
C1.Data.C1DataRow[] temp = _c1DataRow.GetChildRows("Supplements - SupplementFacts");
int length_temp = temp.Length;
SupplementFactsRow[] ret = new SupplementFactsRow[(uint)length_temp];
for (int i = 0; i < length_temp; i = (int)((uint)i + 1))
{
ret[i] = new SupplementFactsRow(temp[i]);
}
return ret;
}
public static string RelationNameSupplements___SupplementFacts
{
get
{
return "Supplements - SupplementFacts";
}
}
public SupplementImagesRow[] GetSupplementImagesRows()
{
C1.Data.C1DataRow[] temp = _c1DataRow.GetChildRows("Supplements - SupplementImages");
int length_temp = temp.Length;
SupplementImagesRow[] ret = new SupplementImagesRow[(uint)length_temp];
for (int i = 0; i < length_temp; i = (int)((uint)i + 1))
{
ret[i] = new SupplementImagesRow(temp[i]);
}
return ret;
}
public static string RelationNameSupplements___SupplementImages
{
get
{
return "Supplements - SupplementImages";
}
}
public SupplementIngredientsRow[] GetSupplementIngredientsRows()
{
C1.Data.C1DataRow[] temp = _c1DataRow.GetChildRows("Supplements - SupplementIngredients");
int length_temp = temp.Length;
SupplementIngredientsRow[] ret = new SupplementIngredientsRow[(uint)length_temp];
for (int i = 0; i < length_temp; i = (int)((uint)i + 1))
{
ret[i] = new SupplementIngredientsRow(temp[i]);
}
return ret;
}
public static string RelationNameSupplements___SupplementIngredients
{
get
{
return "Supplements - SupplementIngredients";
}
}
public SupplementPlanSupRow[] GetSupplementPlanSupRows()
{
// Each call builds new wrapper objects, so two calls return different arrays and wrappers over the
// same child rows.
C1.Data.C1DataRow[] temp = _c1DataRow.GetChildRows("Supplements - SupplementPlanSup");
int length_temp = temp.Length;
SupplementPlanSupRow[] ret = new SupplementPlanSupRow[(uint)length_temp];
for (int i = 0; i < length_temp; i = (int)((uint)i + 1))
{
ret[i] = new SupplementPlanSupRow(temp[i]);
}
return ret;
}
public static string RelationNameSupplements___SupplementPlanSup
{
get
{
return "Supplements - SupplementPlanSup";
}
}
public SupplementPurposesRow[] GetSupplementPurposesRows()
{
C1.Data.C1DataRow[] temp = _c1DataRow.GetChildRows("Supplements - SupplementPurposes");
int length_temp = temp.Length;
SupplementPurposesRow[] ret = new SupplementPurposesRow[(uint)length_temp];
for (int i = 0; i < length_temp; i = (int)((uint)i + 1))
{
ret[i] = new SupplementPurposesRow(temp[i]);
}
return ret;
}
public static string RelationNameSupplements___SupplementPurposes
{
get
{
return "Supplements - SupplementPurposes";
}
}
public SupplementRelationsRow[] GetSupplementRelationsRows()
{
// Relation names pair this rowset with a child rowset as "Parent - Child", and SupplementRelations
// is one more child rowset under that scheme.
C1.Data.C1DataRow[] temp = _c1DataRow.GetChildRows("Supplements - SupplementRelations");
int length_temp = temp.Length;
SupplementRelationsRow[] ret = new SupplementRelationsRow[(uint)length_temp];
for (int i = 0; i < length_temp; i = (int)((uint)i + 1))
{
ret[i] = new SupplementRelationsRow(temp[i]);
}
return ret;
}
/// <summary>
/// This is the last of the eight relation-name constants. Each one equals the literal that its
/// Get...Rows method passes to GetChildRows.
/// </summary>
public static string RelationNameSupplements___SupplementRelations
{
get
{
return "Supplements - SupplementRelations";
}
}
}
}
