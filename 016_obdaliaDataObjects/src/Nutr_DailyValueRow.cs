/*
 * Gives typed access to a Nutr_DailyValue row that holds seven fields at positions 0 to 6: two
 * keys, a fact description, a percentage, a maximum, an amount and an ingredient cook-method key.
 * Obj checks the rowset name before wrapping. Each property reads or writes the wrapped row by
 * position. GetIngredientCookMethodsRow follows a named relation up to the parent row and wraps it
 * in its own typed class.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_DailyValueRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_DailyValueRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_DailyValueRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // Null input, or a row whose rowset name is not Nutr_DailyValue, gives a null result.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_DailyValue")))
    	return null;
    
    return new Nutr_DailyValueRow(c1DataRow);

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
    get {return "Nutr_DailyValue";}

    }

    /// <summary>
    /// The positions 0 to 6 used by the properties below must follow the rowset's column order;
    /// reordering columns without updating these indexes would read the wrong field.
    /// </summary>
    public int IngredientFactKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsIngredientFactKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetIngredientFactKeyNull()
    {
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameIngredientFactKey 
    {
    get
    {
    return "IngredientFactKey";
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

    /// <summary>
    /// This is the only double field here; DailyMaxValue and FactAmount below are float, so values
    /// move between them only with an explicit conversion.
    /// </summary>
    public double PercentDailyValue
    {
    get
    {
    return ((double)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set
    {
    _c1DataRow.SetFieldValue(2, value);}}

    public bool IsPercentDailyValueNull()
    {
    return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetPercentDailyValueNull()
    {
    _c1DataRow.SetFieldValueNull(2);
    }


    public static string FieldNamePercentDailyValue 
    {
    get
    {
    return "PercentDailyValue";
    }
    }

    /// <summary>
    /// Read as float from position 3, next to the double percentage at position 2.
    /// </summary>
    public float DailyMaxValue
    {
    get
    {
    return ((float)(_c1DataRow.GetFieldValueNotNull(3)));
    }
    set
    {
    _c1DataRow.SetFieldValue(3, value);}}

    public bool IsDailyMaxValueNull()
    {
    return _c1DataRow.IsFieldValueNull(3);
    }

    public void SetDailyMaxValueNull()
    {
    _c1DataRow.SetFieldValueNull(3);
    }


    public static string FieldNameDailyMaxValue 
    {
    get
    {
    return "DailyMaxValue";
    }
    }

    public float FactAmount
    {
    get
    {
    return ((float)(_c1DataRow.GetFieldValueNotNull(4)));
    }
    set
    {
    _c1DataRow.SetFieldValue(4, value);}}

    public bool IsFactAmountNull()
    {
    return _c1DataRow.IsFieldValueNull(4);
    }

    public void SetFactAmountNull()
    {
    _c1DataRow.SetFieldValueNull(4);
    }


    public static string FieldNameFactAmount 
    {
    get
    {
    return "FactAmount";
    }
    }

    /// <summary>
    /// FactKey sits at position 5 and is separate from IngredientFactKey at position 0.
    /// </summary>
    public int FactKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
    }
    set
    {
    _c1DataRow.SetFieldValue(5, value);}}

    public bool IsFactKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(5);
    }

    public void SetFactKeyNull()
    {
    _c1DataRow.SetFieldValueNull(5);
    }


    public static string FieldNameFactKey 
    {
    get
    {
    return "FactKey";
    }
    }

    /// <summary>
    /// Position 6 is the last field in this row.
    /// </summary>
    public int IngredientCookMethodKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(6)));
    }
    set
    {
    _c1DataRow.SetFieldValue(6, value);}}

    public bool IsIngredientCookMethodKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(6);
    }

    public void SetIngredientCookMethodKeyNull()
    {
    _c1DataRow.SetFieldValueNull(6);
    }


    public static string FieldNameIngredientCookMethodKey 
    {
    get
    {
    return "IngredientCookMethodKey";
    }
    }

    public IngredientCookMethodsRow GetIngredientCookMethodsRow()
    {
    // The parent is found through the relation named by this exact string, which must match the
    // relation defined on the rowsets.
    C1DataRow parentRow = _c1DataRow.GetParentRow("IngredientCookMethods - Nutr_DailyValue");
    // When no parent row is linked, null comes back instead of an empty wrapper.
    if(parentRow == null)
    	return null;
    
    // The parent is wrapped directly through the constructor, with no rowset-name check like the
    // one Obj does.
    return new IngredientCookMethodsRow(parentRow);

    }
  }
    
}
