/*
 * Gives typed access to one Nutr_dfltStorageLoc row: StorageLocationKey at field 0 as an int and
 * StorageLocationDesc at field 1 as a string. Obj guards the wrapping, and the static properties
 * give the table and column names used by name-based code.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_dfltStorageLocRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_dfltStorageLocRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_dfltStorageLocRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // A null row, or a row from a rowset other than Nutr_dfltStorageLoc, gives null.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_dfltStorageLoc")))
    	return null;
    
    return new Nutr_dfltStorageLocRow(c1DataRow);

    }

    public C1.Data.C1DataRow Row
    {
    get
    {
    return _c1DataRow;

    }
    }

    public static string TableName
    {
    get {return "Nutr_dfltStorageLoc";}

    }

    public int StorageLocationKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsStorageLocationKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetStorageLocationKeyNull()
    {
    // Clears position 0 only; the description is left untouched.
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameStorageLocationKey 
    {
    get
    {
    return "StorageLocationKey";
    }
    }

    public string StorageLocationDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsStorageLocationDescNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetStorageLocationDescNull()
    {
    _c1DataRow.SetFieldValueNull(1);
    }


    public static string FieldNameStorageLocationDesc 
    {
    get
    {
    return "StorageLocationDesc";
    }
    }

  }
    
}
