/*
 * Wraps untyped C1DataRow objects from the ds_supplements dataset in one typed class per table, so
 * callers read and write columns through named properties instead of field ordinals. Each class is
 * built from a raw row through its static Obj factory, which returns null unless the row is
 * non-null and CheckFullRowsetName accepts this dataset and the class's table name. The internal
 * constructors skip that check. Every column has a typed getter and setter bound to a fixed
 * ordinal, an Is…Null test, a Set…Null writer and a static FieldName string. The three child
 * classes SupplementRelationsRow, SupplementIngredientsRow and SupplementImagesRow can also step
 * to their parent row through a named relation.
 */
namespace seldebex.DataObjects.ds_supplements
{
  /// <summary>
  /// Represents the strong named DataRow class 'Supl_PurposeRow'.
  /// </summary>
  public class Supl_PurposeRow
  {

    /// <summary>
    /// The wrapped row. Every property and method of this class reads or writes through it, and it
    /// is assigned only in the constructor.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    /// <summary>
    /// Stores the row exactly as given, with no null or rowset check. Because it is internal, code
    /// outside the assembly must go through Obj. The parent-navigation methods further down build
    /// wrappers with constructors directly.
    /// </summary>
    internal Supl_PurposeRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Obj(null) returns null, and so does any row for which CheckFullRowsetName("ds_supplements",
    /// "Supl_Purpose") yields false. Only a row passing both tests is wrapped, so callers must
    /// null-check the result before touching its properties.
    /// </summary>
    public static Supl_PurposeRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      // The || short-circuits, so CheckFullRowsetName is never called on a null row.
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_Purpose") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_PurposeRow(c1DataRow);
      }
    }
    /// <summary>
    /// Exposes the wrapped row for code that needs the untyped C1DataRow. Writes made through it
    /// change the same fields the typed properties read.
    /// </summary>
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    /// <summary>
    /// Holds the same literal as the table name passed to CheckFullRowsetName in Obj. The two are
    /// separate strings, so renaming the table means editing both.
    /// </summary>
    public static string TableViewName
    {
      get
      {
        return "Supl_Purpose";
      }
    }

    /// <summary>
    /// Bound to ordinal 0, as are IsPurposeKeyNull and SetPurposeKeyNull; the three must stay in
    /// step with the column's position in the rowset. FieldNamePurposeKey only names the column and
    /// plays no part in the lookup.
    /// </summary>
    public int PurposeKey
    {
      get
      {
        // The result is unboxed to int. A non-int object makes the cast throw
        // InvalidCastException, and a null one throws NullReferenceException, so test
        // IsPurposeKeyNull first when the column may be empty.
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        // The int is boxed on the way in. A non-nullable int cannot express an empty value, which
        // is why SetPurposeKeyNull exists as a separate writer.
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsPurposeKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetPurposeKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNamePurposeKey
    {
      get
      {
        return "PurposeKey";
      }
    }
    /// <summary>
    /// Bound to ordinal 1. Moving a column in the rowset would silently make this read the key
    /// column instead, and the string cast would then fail.
    /// </summary>
    public string PurposeDesc
    {
      get
      {
        // This is a reference cast, so a null result passes through as null, while any object that
        // is not a string throws InvalidCastException.
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsPurposeDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetPurposeDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNamePurposeDesc
    {
      get
      {
        return "PurposeDesc";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'Supl_UOMdoseRow'.
  /// </summary>
  public class Supl_UOMdoseRow
  {

    /// <summary>
    /// The row wrapped by this unit wrapper; it is set only by the constructor below.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    internal Supl_UOMdoseRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Supl_UOMdoseRow, Supl_UOMservingRow and Supl_UOMIngredientRow have identical columns. The
    /// table name checked here is the only thing stopping a row of one of those tables from being
    /// wrapped as another.
    /// </summary>
    public static Supl_UOMdoseRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_UOMdose") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_UOMdoseRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "Supl_UOMdose";
      }
    }

    /// <summary>
    /// Reads ordinal 0. For example, a row whose first field holds a boxed 3 returns 3, and the
    /// setter writes back to that same slot.
    /// </summary>
    public int UOMKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsUOMKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetUOMKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameUOMKey
    {
      get
      {
        return "UOMKey";
      }
    }
    /// <summary>
    /// Ordinal 1 holds the unit text. Use IsUOMDescNull to tell an empty field apart from a value.
    /// </summary>
    public string UOMDesc
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsUOMDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetUOMDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameUOMDesc
    {
      get
      {
        return "UOMDesc";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'Supl_UOMservingRow'.
  /// </summary>
  public class Supl_UOMservingRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal Supl_UOMservingRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Accepts only rows that pass CheckFullRowsetName for "Supl_UOMserving". A dose-unit row
    /// handed here yields null whenever that check fails, even though the columns match.
    /// </summary>
    public static Supl_UOMservingRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_UOMserving") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_UOMservingRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "Supl_UOMserving";
      }
    }

    /// <summary>
    /// The same ordinal 0 and int unboxing as the dose-unit key. The value is only comparable with
    /// keys from this table.
    /// </summary>
    public int UOMKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsUOMKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetUOMKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameUOMKey
    {
      get
      {
        return "UOMKey";
      }
    }
    /// <summary>
    /// Unit description at ordinal 1. The getter and the two null helpers below all address that
    /// slot.
    /// </summary>
    public string UOMDesc
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsUOMDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetUOMDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameUOMDesc
    {
      get
      {
        return "UOMDesc";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'Supl_TypeRow'.
  /// </summary>
  public class Supl_TypeRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal Supl_TypeRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Guards construction with the table name "Supl_Type". The string must match TableViewName
    /// below for the check to agree with what callers read from that property.
    /// </summary>
    public static Supl_TypeRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_Type") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_TypeRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "Supl_Type";
      }
    }

    /// <summary>
    /// Key at ordinal 0. Reading it while the field is empty fails in the unboxing cast, so check
    /// IsSupplementTypeKeyNull beforehand.
    /// </summary>
    public int SupplementTypeKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsSupplementTypeKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetSupplementTypeKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameSupplementTypeKey
    {
      get
      {
        return "SupplementTypeKey";
      }
    }
    /// <summary>
    /// Description text at ordinal 1, returned as stored or as null.
    /// </summary>
    public string SupplementTypeDesc
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsSupplementTypeDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetSupplementTypeDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameSupplementTypeDesc
    {
      get
      {
        return "SupplementTypeDesc";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'Supl_GroupsRow'.
  /// </summary>
  public class Supl_GroupsRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal Supl_GroupsRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Null or a row outside "Supl_Groups" gives null; otherwise a new wrapper is created on each
    /// call, so two calls with the same row give two distinct objects.
    /// </summary>
    public static Supl_GroupsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_Groups") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_GroupsRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "Supl_Groups";
      }
    }

    /// <summary>
    /// Group key at ordinal 0. An assignment replaces the field value in the wrapped row right away
    /// through SetFieldValue.
    /// </summary>
    public int SupplementGroupKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsSupplementGroupKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetSupplementGroupKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameSupplementGroupKey
    {
      get
      {
        return "SupplementGroupKey";
      }
    }
    /// <summary>
    /// Group name at ordinal 1. To empty it, call SetSupplementGroupNameNull.
    /// </summary>
    public string SupplementGroupName
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsSupplementGroupNameNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetSupplementGroupNameNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameSupplementGroupName
    {
      get
      {
        return "SupplementGroupName";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'SupplementRelationsRow'.
  /// </summary>
  public class SupplementRelationsRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal SupplementRelationsRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Validates against the "SupplementRelations" table before wrapping. A row that fails yields
    /// null, so GetSupplementsRow can never be reached on an unchecked row obtained this way.
    /// </summary>
    public static SupplementRelationsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "SupplementRelations") == false)))
      {
        return null;
      }
      else
      {
        return new SupplementRelationsRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "SupplementRelations";
      }
    }

    public int SupplRelationKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsSupplRelationKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetSupplRelationKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameSupplRelationKey
    {
      get
      {
        return "SupplRelationKey";
      }
    }
    /// <summary>
    /// Ordinal 1 is read as a bool. Unboxing fails for anything but a boxed bool, so an empty field
    /// must be detected with IsActiveFlagNull rather than read as false.
    /// </summary>
    public bool ActiveFlag
    {
      get
      {
        return ((bool)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsActiveFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetActiveFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameActiveFlag
    {
      get
      {
        return "ActiveFlag";
      }
    }
    /// <summary>
    /// Ordinal 2 holds the key of one supplement in the relation, and ordinal 3 the other. Swapping
    /// the two indexes would reverse the direction of every relation read or written.
    /// </summary>
    public int SourceSupplementKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }
    public bool IsSourceSupplementKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    public void SetSourceSupplementKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(2);
    }

    public static string FieldNameSourceSupplementKey
    {
      get
      {
        return "SourceSupplementKey";
      }
    }
    /// <summary>
    /// Ordinal 3. Like the other int columns, the setter has no null path of its own, so clearing
    /// this field goes through SetRelatedSupplementKeyNull.
    /// </summary>
    public int RelatedSupplementKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(3, value);
      }
    }
    public bool IsRelatedSupplementKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(3);
    }
    public void SetRelatedSupplementKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(3);
    }

    public static string FieldNameRelatedSupplementKey
    {
      get
      {
        return "RelatedSupplementKey";
      }
    }
    /// <summary>
    /// Free text at ordinal 4, the last column of this table.
    /// </summary>
    public string Notes
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(4, value);
      }
    }
    public bool IsNotesNull()
    {
      return this._c1DataRow.IsFieldValueNull(4);
    }
    public void SetNotesNull()
    {
      this._c1DataRow.SetFieldValueNull(4);
    }

    public static string FieldNameNotes
    {
      get
      {
        return "Notes";
      }
    }

    /// <summary>
    /// Climbs to the parent through the named relation and wraps it. It returns null when
    /// GetParentRow yields no row.
    /// </summary>
    public SupplementsRow GetSupplementsRow()
    {
      // The local deliberately shadows the field; from here on, _c1DataRow means the parent row,
      // not this one.
      C1.Data.C1DataRow _c1DataRow = this._c1DataRow.GetParentRow("Supplements - SupplementRelations");
      // Without this guard, a missing parent would still be wrapped and the failure would surface
      // later, at the first property access.
      if ((_c1DataRow == null))
      {
        return null;
      }
      else
      {
        // Uses the constructor rather than an Obj factory, so no rowset-name check is applied to
        // the parent row here.
        return new SupplementsRow(_c1DataRow);
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'Supl_LURow'.
  /// </summary>
  public class Supl_LURow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal Supl_LURow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Accepts only rows of "Supl_LU"; the returned wrapper exposes the key and name pair of that
    /// table.
    /// </summary>
    public static Supl_LURow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_LU") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_LURow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "Supl_LU";
      }
    }

    /// <summary>
    /// Supplement key at ordinal 0. In SupplementIngredientsRow the column named SupplementKey sits
    /// at ordinal 2 and in SupplementImagesRow at ordinal 4, so the same name maps to different
    /// slots per class.
    /// </summary>
    public int SupplementKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsSupplementKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetSupplementKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameSupplementKey
    {
      get
      {
        return "SupplementKey";
      }
    }
    /// <summary>
    /// Name at ordinal 1, cast as a reference type, so a stored null comes back as null.
    /// </summary>
    public string SupplementName
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsSupplementNameNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetSupplementNameNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameSupplementName
    {
      get
      {
        return "SupplementName";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'Supl_IngredientsRow'.
  /// </summary>
  public class Supl_IngredientsRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal Supl_IngredientsRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Checks for "Supl_Ingredients". Note the similarly named SupplementIngredients table has its
    /// own class and its own check, so rows of the two are not interchangeable.
    /// </summary>
    public static Supl_IngredientsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_Ingredients") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_IngredientsRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "Supl_Ingredients";
      }
    }

    /// <summary>
    /// DrugKey is ordinal 0 here but ordinal 6 in SupplementIngredientsRow. Code that copies keys
    /// between the two must go through the properties, not raw ordinals.
    /// </summary>
    public int DrugKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsDrugKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetDrugKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameDrugKey
    {
      get
      {
        return "DrugKey";
      }
    }
    /// <summary>
    /// Drug name at ordinal 1. IsDrugNameNull and SetDrugNameNull address the same slot.
    /// </summary>
    public string DrugName
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsDrugNameNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetDrugNameNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameDrugName
    {
      get
      {
        return "DrugName";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'SupplementIngredientsRow'.
  /// </summary>
  public class SupplementIngredientsRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal SupplementIngredientsRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Null, or a row failing the "SupplementIngredients" rowset check, gives null; only a passing
    /// row is wrapped.
    /// </summary>
    public static SupplementIngredientsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "SupplementIngredients") == false)))
      {
        return null;
      }
      else
      {
        return new SupplementIngredientsRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "SupplementIngredients";
      }
    }

    /// <summary>
    /// This table has seven columns, ordinals 0 to 6, with this key first. Every accessor below
    /// hard-codes its own ordinal.
    /// </summary>
    public int SupplIngredientKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsSupplIngredientKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetSupplIngredientKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameSupplIngredientKey
    {
      get
      {
        return "SupplIngredientKey";
      }
    }
    /// <summary>
    /// Ordinal 1 is unboxed to bool. Reading an empty field throws instead of returning false, so
    /// test IsActiveFlagNull first.
    /// </summary>
    public bool ActiveFlag
    {
      get
      {
        return ((bool)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsActiveFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetActiveFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameActiveFlag
    {
      get
      {
        return "ActiveFlag";
      }
    }
    /// <summary>
    /// Ordinal 2 holds the supplement key. GetSupplementsRow reaches the parent through a relation
    /// name, not through this value.
    /// </summary>
    public int SupplementKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }
    public bool IsSupplementKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    public void SetSupplementKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(2);
    }

    public static string FieldNameSupplementKey
    {
      get
      {
        return "SupplementKey";
      }
    }
    /// <summary>
    /// Notes text at ordinal 3.
    /// </summary>
    public string Notes
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(3, value);
      }
    }
    public bool IsNotesNull()
    {
      return this._c1DataRow.IsFieldValueNull(3);
    }
    public void SetNotesNull()
    {
      this._c1DataRow.SetFieldValueNull(3);
    }

    public static string FieldNameNotes
    {
      get
      {
        return "Notes";
      }
    }
    /// <summary>
    /// Ordinal 4 is unboxed to int, so a stored value of 250 reads back as 250. Fractional amounts
    /// cannot be carried by this property, because the cast requires a boxed int.
    /// </summary>
    public int ContentAmount
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(4, value);
      }
    }
    public bool IsContentAmountNull()
    {
      return this._c1DataRow.IsFieldValueNull(4);
    }
    public void SetContentAmountNull()
    {
      this._c1DataRow.SetFieldValueNull(4);
    }

    public static string FieldNameContentAmount
    {
      get
      {
        return "ContentAmount";
      }
    }
    /// <summary>
    /// Ordinal 5 holds the unit key paired with ContentAmount. The two are separate fields, and one
    /// can be null while the other is set.
    /// </summary>
    public int ContentAmountUOMKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(5)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(5, value);
      }
    }
    public bool IsContentAmountUOMKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(5);
    }
    public void SetContentAmountUOMKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(5);
    }

    public static string FieldNameContentAmountUOMKey
    {
      get
      {
        return "ContentAmountUOMKey";
      }
    }
    /// <summary>
    /// Ordinal 6, the last column, holds the drug key.
    /// </summary>
    public int DrugKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(6)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(6, value);
      }
    }
    public bool IsDrugKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(6);
    }
    public void SetDrugKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(6);
    }

    public static string FieldNameDrugKey
    {
      get
      {
        return "DrugKey";
      }
    }

    /// <summary>
    /// Follows the "Supplements - SupplementIngredients" relation to the parent. It returns null
    /// when GetParentRow finds none.
    /// </summary>
    public SupplementsRow GetSupplementsRow()
    {
      // The relation name must match the one defined on the dataset exactly, including spaces
      // around the hyphen.
      C1.Data.C1DataRow _c1DataRow = this._c1DataRow.GetParentRow("Supplements - SupplementIngredients");
      if ((_c1DataRow == null))
      {
        return null;
      }
      else
      {
        return new SupplementsRow(_c1DataRow);
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'Supl_UOMIngredientRow'.
  /// </summary>
  public class Supl_UOMIngredientRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal Supl_UOMIngredientRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Checks for "Supl_UOMIngredient". This is the third unit table with the same two columns,
    /// kept apart from the others only by this name.
    /// </summary>
    public static Supl_UOMIngredientRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_UOMIngredient") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_UOMIngredientRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "Supl_UOMIngredient";
      }
    }

    /// <summary>
    /// Unit key at ordinal 0, read with the same int unboxing as the dose and serving unit keys.
    /// </summary>
    public int UOMKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsUOMKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetUOMKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameUOMKey
    {
      get
      {
        return "UOMKey";
      }
    }
    public string UOMDesc
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsUOMDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetUOMDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameUOMDesc
    {
      get
      {
        return "UOMDesc";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'supl_methodsRow'.
  /// </summary>
  public class supl_methodsRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal supl_methodsRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// The class and table names are lower-case here, and the literal passed to CheckFullRowsetName
    /// must keep that exact spelling.
    /// </summary>
    public static supl_methodsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "supl_methods") == false)))
      {
        return null;
      }
      else
      {
        return new supl_methodsRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "supl_methods";
      }
    }

    /// <summary>
    /// Method key at ordinal 0; the description follows at ordinal 1.
    /// </summary>
    public int SupplementMethodKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsSupplementMethodKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetSupplementMethodKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameSupplementMethodKey
    {
      get
      {
        return "SupplementMethodKey";
      }
    }
    /// <summary>
    /// Text at ordinal 1, returned unchanged. A null is returned as null rather than as an empty
    /// string.
    /// </summary>
    public string SupplementMethodDesc
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsSupplementMethodDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetSupplementMethodDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameSupplementMethodDesc
    {
      get
      {
        return "SupplementMethodDesc";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'supl_ratingsRow'.
  /// </summary>
  public class supl_ratingsRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal supl_ratingsRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Accepts only rows of "supl_ratings". Null, or any other row the check rejects, gives null.
    /// </summary>
    public static supl_ratingsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "supl_ratings") == false)))
      {
        return null;
      }
      else
      {
        return new supl_ratingsRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "supl_ratings";
      }
    }

    /// <summary>
    /// Ratings key at ordinal 0. Writing an int replaces the field value, and SetRatingsKeyNull
    /// clears it.
    /// </summary>
    public int RatingsKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsRatingsKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetRatingsKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameRatingsKey
    {
      get
      {
        return "RatingsKey";
      }
    }
    /// <summary>
    /// Rating text at ordinal 1.
    /// </summary>
    public string RatingDesc
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsRatingDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetRatingDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameRatingDesc
    {
      get
      {
        return "RatingDesc";
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'SupplementImagesRow'.
  /// </summary>
  public class SupplementImagesRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal SupplementImagesRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Checks for "SupplementImages". This wrapper also exposes a byte-array column and parent
    /// navigation.
    /// </summary>
    public static SupplementImagesRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "SupplementImages") == false)))
      {
        return null;
      }
      else
      {
        return new SupplementImagesRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "SupplementImages";
      }
    }

    public int SupplementImageKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsSupplementImageKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetSupplementImageKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameSupplementImageKey
    {
      get
      {
        return "SupplementImageKey";
      }
    }
    /// <summary>
    /// Ordinal 1 holds binary data, cast as byte[].
    /// </summary>
    public byte[] SupplementImage
    {
      get
      {
        // This is a reference cast, so a null comes back as null, while a value of any other type
        // throws InvalidCastException.
        return ((byte[])(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsSupplementImageNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetSupplementImageNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameSupplementImage
    {
      get
      {
        return "SupplementImage";
      }
    }
    /// <summary>
    /// Ordinal 2 holds the image name, separate from the bytes at ordinal 1, so either can be null
    /// while the other is set.
    /// </summary>
    public string SupplementImageName
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(2)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }
    public bool IsSupplementImageNameNull()
    {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    public void SetSupplementImageNameNull()
    {
      this._c1DataRow.SetFieldValueNull(2);
    }

    public static string FieldNameSupplementImageName
    {
      get
      {
        return "SupplementImageName";
      }
    }
    public string Notes
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(3)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(3, value);
      }
    }
    public bool IsNotesNull()
    {
      return this._c1DataRow.IsFieldValueNull(3);
    }
    public void SetNotesNull()
    {
      this._c1DataRow.SetFieldValueNull(3);
    }

    public static string FieldNameNotes
    {
      get
      {
        return "Notes";
      }
    }
    /// <summary>
    /// Supplement key at ordinal 4, the last column of this table.
    /// </summary>
    public int SupplementKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(4)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(4, value);
      }
    }
    public bool IsSupplementKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(4);
    }
    public void SetSupplementKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(4);
    }

    public static string FieldNameSupplementKey
    {
      get
      {
        return "SupplementKey";
      }
    }

    /// <summary>
    /// Reaches the owning supplement through the "Supplements - SupplementImages" relation. No
    /// parent means a null result.
    /// </summary>
    public SupplementsRow GetSupplementsRow()
    {
      // The local shadows the field, so the null check below tests the parent, not this row.
      C1.Data.C1DataRow _c1DataRow = this._c1DataRow.GetParentRow("Supplements - SupplementImages");
      if ((_c1DataRow == null))
      {
        return null;
      }
      else
      {
        return new SupplementsRow(_c1DataRow);
      }
    }
  }

  /// <summary>
  /// Represents the strong named DataRow class 'Supl_ConserveRow'.
  /// </summary>
  public class Supl_ConserveRow
  {

    private C1.Data.C1DataRow _c1DataRow;

    internal Supl_ConserveRow(C1.Data.C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    /// <summary>
    /// Guards with the table name "Supl_Conserve", which must match TableViewName below.
    /// </summary>
    public static Supl_ConserveRow Obj(C1.Data.C1DataRow c1DataRow)
    {
      if (((c1DataRow == null) || (c1DataRow.CheckFullRowsetName("ds_supplements", "Supl_Conserve") == false)))
      {
        return null;
      }
      else
      {
        return new Supl_ConserveRow(c1DataRow);
      }
    }
    public C1.Data.C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    public static string TableViewName
    {
      get
      {
        return "Supl_Conserve";
      }
    }

    /// <summary>
    /// Conservation method key at ordinal 0. The cast fails on an empty field, so test
    /// IsConservationMethodKeyNull first.
    /// </summary>
    public int ConservationMethodKey
    {
      get
      {
        return ((int)(this._c1DataRow.GetFieldValueNotNull(0)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }
    public bool IsConservationMethodKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    public void SetConservationMethodKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }

    public static string FieldNameConservationMethodKey
    {
      get
      {
        return "ConservationMethodKey";
      }
    }
    /// <summary>
    /// Description at ordinal 1, the second and last column of this table.
    /// </summary>
    public string ConservationMethodDesc
    {
      get
      {
        return ((string)(this._c1DataRow.GetFieldValueNotNull(1)));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }
    public bool IsConservationMethodDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    public void SetConservationMethodDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }

    public static string FieldNameConservationMethodDesc
    {
      get
      {
        return "ConservationMethodDesc";
      }
    }
  }
}
