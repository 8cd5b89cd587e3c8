/*
 * Wraps a Nutr_Cook row so that the cook-method key (field 0, int) and its description (field 1,
 * string) can be read and written with types. Obj rejects null rows and rows from other rowsets.
 * All reads and writes go through the single wrapped row by column position.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_CookRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_CookRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_CookRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // Returns null instead of throwing when the row is missing or comes from the wrong rowset.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_Cook")))
    	return null;
    
    return new Nutr_CookRow(c1DataRow);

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
    get {return "Nutr_Cook";}

    }

    public int CookMethodKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsCookMethodKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetCookMethodKeyNull()
    {
    // Only field 0 is cleared; the description keeps its value.
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameCookMethodKey 
    {
    get
    {
    return "CookMethodKey";
    }
    }

    public string CookMethodDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsCookMethodDescNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetCookMethodDescNull()
    {
    _c1DataRow.SetFieldValueNull(1);
    }


    public static string FieldNameCookMethodDesc 
    {
    get
    {
    return "CookMethodDesc";
    }
    }

  }
    
}
