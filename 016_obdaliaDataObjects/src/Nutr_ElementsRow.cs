/*
 * Wraps a Nutr_Elements row with typed access to ElementKey (field 0, int) and ElementDesc (field
 * 1, string). Obj gives null for null rows and for rows from other rowsets. The setters change the
 * wrapped row in place.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_ElementsRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_ElementsRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_ElementsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // Only rows whose rowset name matches Nutr_Elements are wrapped; all others give null.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_Elements")))
    	return null;
    
    return new Nutr_ElementsRow(c1DataRow);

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
    get {return "Nutr_Elements";}

    }

    public int ElementKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsElementKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetElementKeyNull()
    {
    // Clears the key alone; ElementDesc at position 1 is left as it is.
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameElementKey 
    {
    get
    {
    return "ElementKey";
    }
    }

    public string ElementDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsElementDescNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetElementDescNull()
    {
    _c1DataRow.SetFieldValueNull(1);
    }


    public static string FieldNameElementDesc 
    {
    get
    {
    return "ElementDesc";
    }
    }

  }
    
}
