/*
 * Wraps one C1DataRow of the SupplementIngredients rowset in typed properties for its seven
 * columns. Each column has a getter, a setter, a null test, a null setter and a static column-name
 * string, all addressed by position. Obj hands out a checked wrapper. The two relation methods
 * each look up a separate parent row, one in Drugs and one in Supplements. All reads and writes go
 * through the one wrapped row.
 */
namespace seldebex.DataObjects
{
  /// <summary>
  /// This object represents the properties and methods of a SupplementIngredients.
  /// </summary>
  public class SupplementIngredientsRow
  {
    /// <summary>
    /// The only state. No member reassigns it after the constructor.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    /// <summary>
    /// Unlike Obj, this does no rowset name check. Relation code elsewhere in this assembly wraps
    /// rows through it directly.
    /// </summary>
    internal SupplementIngredientsRow(C1.Data.C1DataRow aC1DataRow)
    {
      _c1DataRow = aC1DataRow;
    }
    public static SupplementIngredientsRow Obj(C1.Data.C1DataRow aC1DataRow)
    {
      // A null row, or one that fails the "SupplementIngredients" rowset name check, gives null,
      // so callers must test the result before use.
      if (aC1DataRow == null || !aC1DataRow.CheckFullRowsetName("", "SupplementIngredients"))
        return null;

      return new SupplementIngredientsRow(aC1DataRow);
    }
    public C1.Data.C1DataRow Row
    {
      get {return _c1DataRow;}
    }

    #region Attributes
    public static string TableName
    {
      get { return "SupplementIngredients"; }
    }
    public int SupplIngredientKey
    {
      // Fields use positions 0 to 6 in column order, and these indexes must stay aligned with the
      // rowset. The (int) cast unboxes, so the value must be boxed as Int32.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsSupplIngredientKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
    public void SetSupplIngredientKeyNull() {_c1DataRow.SetFieldValueNull(0);}
    public static string FieldNameSupplIngredientKey {get { return "SupplIngredientKey"; }}

    public bool ActiveFlag
    {
      // The cast unboxes to bool, so the column value must be boxed as Boolean or the cast throws
      // InvalidCastException.
      get { return (bool)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsActiveFlagNull() {return _c1DataRow.IsFieldValueNull(1);}
    public void SetActiveFlagNull() {_c1DataRow.SetFieldValueNull(1);}
    public static string FieldNameActiveFlag {get { return "ActiveFlag"; }}

    public int SupplementKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsSupplementKeyNull() {return _c1DataRow.IsFieldValueNull(2);}
    public void SetSupplementKeyNull() {_c1DataRow.SetFieldValueNull(2);}
    public static string FieldNameSupplementKey {get { return "SupplementKey"; }}

    public string Notes
    {
      get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(3);}
    public void SetNotesNull() {_c1DataRow.SetFieldValueNull(3);}
    public static string FieldNameNotes {get { return "Notes"; }}

    public int ContentAmount
    {
      // This column holds only the number. Its unit key sits in a separate column at position 5,
      // and each is read and written independently.
      get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
      set { _c1DataRow.SetFieldValue(4, value); }
    }
    public bool IsContentAmountNull() {return _c1DataRow.IsFieldValueNull(4);}
    public void SetContentAmountNull() {_c1DataRow.SetFieldValueNull(4);}
    public static string FieldNameContentAmount {get { return "ContentAmount"; }}

    public int ContentAmountUOMKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
      set { _c1DataRow.SetFieldValue(5, value); }
    }
    public bool IsContentAmountUOMKeyNull() {return _c1DataRow.IsFieldValueNull(5);}
    public void SetContentAmountUOMKeyNull() {_c1DataRow.SetFieldValueNull(5);}
    public static string FieldNameContentAmountUOMKey {get { return "ContentAmountUOMKey"; }}

    public int DrugKey
    {
      // Position 6 is the last column. GetDrugsRow reaches the drug row through the named relation
      // rather than through this key value.
      get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
      set { _c1DataRow.SetFieldValue(6, value); }
    }
    public bool IsDrugKeyNull() {return _c1DataRow.IsFieldValueNull(6);}
    public void SetDrugKeyNull() {_c1DataRow.SetFieldValueNull(6);}
    public static string FieldNameDrugKey {get { return "DrugKey"; }}

    #endregion Attributes
    #region DataRelations
    /// <summary>
    /// Returns a <see cref="DrugsRow"/> object through the <c>Drugs - SupplementIngredients</c> relationship.
    /// </summary>
    public DrugsRow GetDrugsRow()
    {
      // Each relation lookup stands alone, so this row may find a drug parent, a supplement
      // parent, both or neither. A missing parent yields null.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("Drugs - SupplementIngredients");
      return dr == null? null: new DrugsRow(dr);
    }
    /// <summary>
    /// Returns a <see cref="SupplementsRow"/> object through the <c>Supplements - SupplementIngredients</c> relationship.
    /// </summary>
    public SupplementsRow GetSupplementsRow()
    {
      // Same pattern as the drug lookup, through the supplement relation name. It gives null when
      // no parent row is found.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("Supplements - SupplementIngredients");
      return dr == null? null: new SupplementsRow(dr);
    }
    #endregion DataRelations

  }
}
