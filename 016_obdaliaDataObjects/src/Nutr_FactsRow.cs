/*
 * Wraps a Nutr_Facts row with three typed fields: FactKey at position 0, FactDesc at position 1
 * and FactUOMDesc at position 2. Obj checks the rowset name before wrapping. Each accessor works
 * by position on the single wrapped row, and the static properties give the same columns by name.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_FactsRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_FactsRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_FactsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // Null input, or a row from a rowset other than Nutr_Facts, gives null.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_Facts")))
    	return null;
    
    return new Nutr_FactsRow(c1DataRow);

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
    get {return "Nutr_Facts";}

    }

    public int FactKey
    {
    get
    {
    // Positions 0, 1 and 2 must stay in step with the rowset's column order.
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsFactKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetFactKeyNull()
    {
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameFactKey 
    {
    get
    {
    return "FactKey";
    }
    }

    public string FactDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsFactDescNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetFactDescNull()
    {
    _c1DataRow.SetFieldValueNull(1);
    }


    public static string FieldNameFactDesc 
    {
    get
    {
    return "FactDesc";
    }
    }

    public string FactUOMDesc
    {
    get
    {
    // The unit text is a plain string column at position 2, independent of FactDesc; nothing here
    // derives one from the other.
    return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set
    {
    _c1DataRow.SetFieldValue(2, value);}}

    public bool IsFactUOMDescNull()
    {
    return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetFactUOMDescNull()
    {
    _c1DataRow.SetFieldValueNull(2);
    }


    public static string FieldNameFactUOMDesc 
    {
    get
    {
    return "FactUOMDesc";
    }
    }

  }
    
}
