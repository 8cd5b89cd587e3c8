/*
 * Wraps a single C1DataRow from the Nutr_Conservation rowset in typed accessors: an integer key at
 * field position 0 and a description string at position 1. Obj checks the row before wrapping it.
 * Every setter writes straight into the wrapped row. The static name properties supply the table
 * and column names for code that refers to them as strings.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_ConservationRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_ConservationRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_ConservationRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // A null row, or a row from any other rowset, gives null instead of a wrapper, so callers must
    // test the result before using it.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_Conservation")))
    	return null;
    
    return new Nutr_ConservationRow(c1DataRow);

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
    get {return "Nutr_Conservation";}

    }

    public int ConservationMethodKey
    {
    get
    {
    // Fields are read by ordinal position rather than by name, so positions 0 and 1 must match the
    // rowset's column order.
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsConservationMethodKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetConservationMethodKeyNull()
    {
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameConservationMethodKey 
    {
    get
    {
    return "ConservationMethodKey";
    }
    }

    public string ConservationMethodDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsConservationMethodDescNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetConservationMethodDescNull()
    {
    _c1DataRow.SetFieldValueNull(1);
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
