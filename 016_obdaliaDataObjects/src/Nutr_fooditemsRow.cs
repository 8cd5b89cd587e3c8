/*
 * Gives typed access to a Nutr_fooditems row: an ingredient key at position 0 and five description
 * strings at positions 1 to 5. Cooking, nutrient and conservation details appear here as text, not
 * as keys. Obj checks the rowset name, and the static properties give the column names. One of
 * those names, "Food Item Desc", contains spaces that the property Food_Item_Desc replaces with
 * underscores.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_fooditemsRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_fooditemsRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_fooditemsRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // A null row, or a row from another rowset, gives null instead of a wrapper.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_fooditems")))
    	return null;
    
    return new Nutr_fooditemsRow(c1DataRow);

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
    get {return "Nutr_fooditems";}

    }

    /// <summary>
    /// Position 0 is the only integer field; every other field in this row is a string.
    /// </summary>
    public int IngredientKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsIngredientKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetIngredientKeyNull()
    {
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameIngredientKey 
    {
    get
    {
    return "IngredientKey";
    }
    }

    /// <summary>
    /// Stores the cook method as a description string rather than the integer key held in
    /// Nutr_Cook.
    /// </summary>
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

    public string NutrientDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set
    {
    _c1DataRow.SetFieldValue(2, value);}}

    public bool IsNutrientDescNull()
    {
    return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetNutrientDescNull()
    {
    _c1DataRow.SetFieldValueNull(2);
    }


    public static string FieldNameNutrientDesc 
    {
    get
    {
    return "NutrientDesc";
    }
    }

    public string ConservationMethodDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
    }
    set
    {
    _c1DataRow.SetFieldValue(3, value);}}

    public bool IsConservationMethodDescNull()
    {
    return _c1DataRow.IsFieldValueNull(3);
    }

    public void SetConservationMethodDescNull()
    {
    _c1DataRow.SetFieldValueNull(3);
    }


    public static string FieldNameConservationMethodDesc 
    {
    get
    {
    return "ConservationMethodDesc";
    }
    }

    /// <summary>
    /// Read by position 4, so the spaced column name below matters only to name-based code.
    /// </summary>
    public string Food_Item_Desc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
    }
    set
    {
    _c1DataRow.SetFieldValue(4, value);}}

    public bool IsFood_Item_DescNull()
    {
    return _c1DataRow.IsFieldValueNull(4);
    }

    public void SetFood_Item_DescNull()
    {
    _c1DataRow.SetFieldValueNull(4);
    }


    public static string FieldNameFood_Item_Desc 
    {
    get
    {
    // Spaces rather than underscores, unlike the property name; use this value when referring to
    // the column by name.
    return "Food Item Desc";
    }
    }

    public string NutrientTypeDesc
    {
    get
    {
    // Position 5 is the last field; adding a column after it would need a new property with index
    // 6.
    return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
    }
    set
    {
    _c1DataRow.SetFieldValue(5, value);}}

    public bool IsNutrientTypeDescNull()
    {
    return _c1DataRow.IsFieldValueNull(5);
    }

    public void SetNutrientTypeDescNull()
    {
    _c1DataRow.SetFieldValueNull(5);
    }


    public static string FieldNameNutrientTypeDesc 
    {
    get
    {
    return "NutrientTypeDesc";
    }
    }

  }
    
}
