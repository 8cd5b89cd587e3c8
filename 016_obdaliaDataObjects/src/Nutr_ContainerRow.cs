/*
 * Gives typed access to one Nutr_Container row: ContainerKey is field 0 as an int and
 * ContainerDesc is field 1 as a string. Obj guards the wrapping. The Is/Set Null pairs let callers
 * test for a database null or store one without going through the typed properties.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_ContainerRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_ContainerRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_ContainerRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // The empty first argument together with the table name decides which rows are accepted; any
    // mismatch returns null instead of a wrapper.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_Container")))
    	return null;
    
    return new Nutr_ContainerRow(c1DataRow);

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
    get {return "Nutr_Container";}

    }

    public int ContainerKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    // The write goes directly into the shared C1DataRow, so anyone holding that row through Row
    // sees the change at once.
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsContainerKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetContainerKeyNull()
    {
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameContainerKey 
    {
    get
    {
    return "ContainerKey";
    }
    }

    public string ContainerDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsContainerDescNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetContainerDescNull()
    {
    _c1DataRow.SetFieldValueNull(1);
    }


    public static string FieldNameContainerDesc 
    {
    get
    {
    return "ContainerDesc";
    }
    }

  }
    
}
