/*
 * Gives typed access to one Nutr_FactTypes row: FactTypeKey is field 0 as an int and FactTypeDesc
 * is field 1 as a string. Obj guards the wrapping, and the static name properties give the
 * matching table and column strings.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_FactTypesRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_FactTypesRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_FactTypesRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // Returns null for a missing row or a row belonging to another rowset, so callers must check
    // the result.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_FactTypes")))
    	return null;
    
    return new Nutr_FactTypesRow(c1DataRow);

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
    get {return "Nutr_FactTypes";}

    }

    public int FactTypeKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsFactTypeKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetFactTypeKeyNull()
    {
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameFactTypeKey 
    {
    get
    {
    return "FactTypeKey";
    }
    }

    public string FactTypeDesc
    {
    get
    {
    // Reads position 1; the Is/Set Null pair below lets callers handle a database null without
    // going through this getter.
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsFactTypeDescNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetFactTypeDescNull()
    {
    _c1DataRow.SetFieldValueNull(1);
    }


    public static string FieldNameFactTypeDesc 
    {
    get
    {
    return "FactTypeDesc";
    }
    }

  }
    
}
