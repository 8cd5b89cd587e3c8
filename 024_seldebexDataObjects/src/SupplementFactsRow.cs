/*
 * Wraps one C1DataRow of the SupplementFacts rowset so that its five columns can be read and
 * written as typed properties. Each column also has a null test, a null setter and a static
 * column-name string. Obj is the checked way to get a wrapper from an arbitrary row.
 * GetSupplementsRow walks to the parent supplement row through a named relation.
 */
namespace seldebex.DataObjects
{
  /// <summary>
  /// This object represents the properties and methods of a SupplementFacts.
  /// </summary>
  public class SupplementFactsRow
  {
    /// <summary>
    /// Holds the wrapped row. Every accessor below reads or writes through it, and the class keeps
    /// no other state.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    /// <summary>
    /// Skips the rowset name check that Obj makes, so only rows already known to belong to
    /// SupplementFacts should be passed in.
    /// </summary>
    internal SupplementFactsRow(C1.Data.C1DataRow aC1DataRow)
    {
      _c1DataRow = aC1DataRow;
    }
    public static SupplementFactsRow Obj(C1.Data.C1DataRow aC1DataRow)
    {
      // A null row, or one that fails the "SupplementFacts" rowset name check, yields null rather
      // than an exception.
      if (aC1DataRow == null || !aC1DataRow.CheckFullRowsetName("", "SupplementFacts"))
        return null;

      return new SupplementFactsRow(aC1DataRow);
    }
    public C1.Data.C1DataRow Row
    {
      get {return _c1DataRow;}
    }

    #region Attributes
    public static string TableName
    {
      get { return "SupplementFacts"; }
    }
    public int SupplementFactKey
    {
      // This is position 0. Positions 0 to 4 below follow the column order, so they must stay in
      // step with the rowset if columns change.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsSupplementFactKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
    public void SetSupplementFactKeyNull() {_c1DataRow.SetFieldValueNull(0);}
    public static string FieldNameSupplementFactKey {get { return "SupplementFactKey"; }}

    public string FactDesc
    {
      get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    public bool IsFactDescNull() {return _c1DataRow.IsFieldValueNull(1);}
    public void SetFactDescNull() {_c1DataRow.SetFieldValueNull(1);}
    public static string FieldNameFactDesc {get { return "FactDesc"; }}

    public int FactAmount
    {
      // The cast unboxes to int, so the stored value must be boxed as Int32 or the cast throws
      // InvalidCastException.
      get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsFactAmountNull() {return _c1DataRow.IsFieldValueNull(2);}
    public void SetFactAmountNull() {_c1DataRow.SetFieldValueNull(2);}
    public static string FieldNameFactAmount {get { return "FactAmount"; }}

    public int SupplementKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsSupplementKeyNull() {return _c1DataRow.IsFieldValueNull(3);}
    public void SetSupplementKeyNull() {_c1DataRow.SetFieldValueNull(3);}
    public static string FieldNameSupplementKey {get { return "SupplementKey"; }}

    public int FactKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
      set { _c1DataRow.SetFieldValue(4, value); }
    }
    public bool IsFactKeyNull() {return _c1DataRow.IsFieldValueNull(4);}
    public void SetFactKeyNull() {_c1DataRow.SetFieldValueNull(4);}
    public static string FieldNameFactKey {get { return "FactKey"; }}

    #endregion Attributes
    #region DataRelations
    /// <summary>
    /// Returns a <see cref="SupplementsRow"/> object through the <c>Supplements - SupplementFacts</c> relationship.
    /// </summary>
    public SupplementsRow GetSupplementsRow()
    {
      // Looks up the parent by relation name. With no parent row, the result is null rather than a
      // wrapper around nothing.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("Supplements - SupplementFacts");
      return dr == null? null: new SupplementsRow(dr);
    }
    #endregion DataRelations

  }
}
