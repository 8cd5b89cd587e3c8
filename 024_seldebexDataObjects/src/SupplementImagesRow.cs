/*
 * Wraps one C1DataRow of the SupplementImages rowset. It exposes the image bytes, the image name,
 * the notes and the keys as typed properties. Each column has a getter, a setter, a null test, a
 * null setter and a static column-name string, all reached by the column's position. Obj gives a
 * checked wrapper. GetSupplementsRow returns the parent supplement row through the named relation.
 */
namespace seldebex.DataObjects
{
  /// <summary>
  /// This object represents the properties and methods of a SupplementImages.
  /// </summary>
  public class SupplementImagesRow
  {
    /// <summary>
    /// The wrapped row is the only state. Every member below reads or writes through it.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    /// <summary>
    /// Makes no rowset check. Code in this assembly that already holds a SupplementImages row can
    /// wrap it directly.
    /// </summary>
    internal SupplementImagesRow(C1.Data.C1DataRow aC1DataRow)
    {
      _c1DataRow = aC1DataRow;
    }
    public static SupplementImagesRow Obj(C1.Data.C1DataRow aC1DataRow)
    {
      // Returns null for a null row, or for a row whose rowset name check against
      // "SupplementImages" fails, rather than throwing.
      if (aC1DataRow == null || !aC1DataRow.CheckFullRowsetName("", "SupplementImages"))
        return null;

      return new SupplementImagesRow(aC1DataRow);
    }
    public C1.Data.C1DataRow Row
    {
      get {return _c1DataRow;}
    }

    #region Attributes
    public static string TableName
    {
      get { return "SupplementImages"; }
    }
    public int SupplementImageKey
    {
      // Columns are addressed by position 0 to 4, which must match the rowset's column order. The
      // (int) cast unboxes, so the value must be boxed as Int32.
      get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
      set { _c1DataRow.SetFieldValue(0, value); }
    }
    public bool IsSupplementImageKeyNull() {return _c1DataRow.IsFieldValueNull(0);}
    public void SetSupplementImageKeyNull() {_c1DataRow.SetFieldValueNull(0);}
    public static string FieldNameSupplementImageKey {get { return "SupplementImageKey"; }}

    public byte[] SupplementImage
    {
      // This is a reference cast, not an unboxing one. A stored value of another type, such as a
      // string, throws InvalidCastException.
      get { return (byte[])_c1DataRow.GetFieldValueNotNull(1); }
      set { _c1DataRow.SetFieldValue(1, value); }
    }
    /// <summary>
    /// Tests position 1, the same one the image property uses. Each group of members must agree on
    /// its position.
    /// </summary>
    public bool IsSupplementImageNull() {return _c1DataRow.IsFieldValueNull(1);}
    public void SetSupplementImageNull() {_c1DataRow.SetFieldValueNull(1);}
    public static string FieldNameSupplementImage {get { return "SupplementImage"; }}

    public string SupplementImageName
    {
      get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
      set { _c1DataRow.SetFieldValue(2, value); }
    }
    public bool IsSupplementImageNameNull() {return _c1DataRow.IsFieldValueNull(2);}
    public void SetSupplementImageNameNull() {_c1DataRow.SetFieldValueNull(2);}
    public static string FieldNameSupplementImageName {get { return "SupplementImageName"; }}

    public string Notes
    {
      get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
      set { _c1DataRow.SetFieldValue(3, value); }
    }
    public bool IsNotesNull() {return _c1DataRow.IsFieldValueNull(3);}
    public void SetNotesNull() {_c1DataRow.SetFieldValueNull(3);}
    public static string FieldNameNotes {get { return "Notes"; }}

    public int SupplementKey
    {
      get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
      set { _c1DataRow.SetFieldValue(4, value); }
    }
    public bool IsSupplementKeyNull() {return _c1DataRow.IsFieldValueNull(4);}
    public void SetSupplementKeyNull() {_c1DataRow.SetFieldValueNull(4);}
    public static string FieldNameSupplementKey {get { return "SupplementKey"; }}

    #endregion Attributes
    #region DataRelations
    /// <summary>
    /// Returns a <see cref="SupplementsRow"/> object through the <c>Supplements - SupplementImages</c> relationship.
    /// </summary>
    public SupplementsRow GetSupplementsRow()
    {
      // Resolves the parent by relation name, and returns null when the row has no parent.
      C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("Supplements - SupplementImages");
      return dr == null? null: new SupplementsRow(dr);
    }
    #endregion DataRelations

  }
}
