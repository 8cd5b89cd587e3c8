/*
 * Wraps a Nutr_fooditemIngred_lu row with ten typed fields at positions 0 to 9: a key, several
 * descriptive strings and two float measures. Several property names differ from their column
 * names. For example, the property Ingredient_Name maps to the column "Ingredient Name", which
 * contains a space. Code that builds filters or bindings by name must therefore use the FieldName
 * properties, not the C# property names.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_fooditemIngred_luRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_fooditemIngred_luRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_fooditemIngred_luRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // Only rows from the Nutr_fooditemIngred_lu rowset are wrapped; null or foreign rows give
    // null.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_fooditemIngred_lu")))
    	return null;
    
    return new Nutr_fooditemIngred_luRow(c1DataRow);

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
    get {return "Nutr_fooditemIngred_lu";}

    }

    /// <summary>
    /// IngredientCookMethodKey sits at position 0 here, whereas Nutr_DailyValue holds a field of
    /// the same name at position 6; positions are local to each rowset.
    /// </summary>
    public int IngredientCookMethodKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsIngredientCookMethodKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetIngredientCookMethodKeyNull()
    {
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameIngredientCookMethodKey 
    {
    get
    {
    return "IngredientCookMethodKey";
    }
    }

    /// <summary>
    /// The property name uses an underscore, but the value is read by position 1, so the real
    /// column name does not matter for this getter.
    /// </summary>
    public string Ingredient_Name
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsIngredient_NameNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetIngredient_NameNull()
    {
    _c1DataRow.SetFieldValueNull(1);
    }


    /// <summary>
    /// The column name contains a space where the property has an underscore; name-based lookups
    /// must use this string.
    /// </summary>
    public static string FieldNameIngredient_Name 
    {
    get
    {
    return "Ingredient Name";
    }
    }

    public string Food_Item
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set
    {
    _c1DataRow.SetFieldValue(2, value);}}

    public bool IsFood_ItemNull()
    {
    return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetFood_ItemNull()
    {
    _c1DataRow.SetFieldValueNull(2);
    }


    public static string FieldNameFood_Item 
    {
    get
    {
    // As with Ingredient Name, the column name "Food Item" has a space that the property Food_Item
    // replaces with an underscore.
    return "Food Item";
    }
    }

    /// <summary>
    /// Conservation, Cooked and Processed at positions 3 to 5 are read as plain strings, not as
    /// keys.
    /// </summary>
    public string Conservation
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
    }
    set
    {
    _c1DataRow.SetFieldValue(3, value);}}

    public bool IsConservationNull()
    {
    return _c1DataRow.IsFieldValueNull(3);
    }

    public void SetConservationNull()
    {
    _c1DataRow.SetFieldValueNull(3);
    }


    public static string FieldNameConservation 
    {
    get
    {
    return "Conservation";
    }
    }

    public string Cooked
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
    }
    set
    {
    _c1DataRow.SetFieldValue(4, value);}}

    public bool IsCookedNull()
    {
    return _c1DataRow.IsFieldValueNull(4);
    }

    public void SetCookedNull()
    {
    _c1DataRow.SetFieldValueNull(4);
    }


    public static string FieldNameCooked 
    {
    get
    {
    return "Cooked";
    }
    }

    public string Processed
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
    }
    set
    {
    _c1DataRow.SetFieldValue(5, value);}}

    public bool IsProcessedNull()
    {
    return _c1DataRow.IsFieldValueNull(5);
    }

    public void SetProcessedNull()
    {
    _c1DataRow.SetFieldValueNull(5);
    }


    public static string FieldNameProcessed 
    {
    get
    {
    return "Processed";
    }
    }

    /// <summary>
    /// Size at position 6, UOM at 7 and Grams at 8 are separate columns; no value here is computed
    /// from another, so each is set on its own.
    /// </summary>
    public float Size
    {
    get
    {
    return ((float)(_c1DataRow.GetFieldValueNotNull(6)));
    }
    set
    {
    _c1DataRow.SetFieldValue(6, value);}}

    public bool IsSizeNull()
    {
    return _c1DataRow.IsFieldValueNull(6);
    }

    public void SetSizeNull()
    {
    _c1DataRow.SetFieldValueNull(6);
    }


    public static string FieldNameSize 
    {
    get
    {
    return "Size";
    }
    }

    public string UOM
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
    }
    set
    {
    _c1DataRow.SetFieldValue(7, value);}}

    public bool IsUOMNull()
    {
    return _c1DataRow.IsFieldValueNull(7);
    }

    public void SetUOMNull()
    {
    _c1DataRow.SetFieldValueNull(7);
    }


    public static string FieldNameUOM 
    {
    get
    {
    return "UOM";
    }
    }

    public float Grams
    {
    get
    {
    // Grams is a float read from position 8, the same type as Size.
    return ((float)(_c1DataRow.GetFieldValueNotNull(8)));
    }
    set
    {
    _c1DataRow.SetFieldValue(8, value);}}

    public bool IsGramsNull()
    {
    return _c1DataRow.IsFieldValueNull(8);
    }

    public void SetGramsNull()
    {
    _c1DataRow.SetFieldValueNull(8);
    }


    public static string FieldNameGrams 
    {
    get
    {
    return "Grams";
    }
    }

    /// <summary>
    /// Position 9 is the last field in this row.
    /// </summary>
    public string Manufacturer
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(9)));
    }
    set
    {
    _c1DataRow.SetFieldValue(9, value);}}

    public bool IsManufacturerNull()
    {
    return _c1DataRow.IsFieldValueNull(9);
    }

    public void SetManufacturerNull()
    {
    _c1DataRow.SetFieldValueNull(9);
    }


    public static string FieldNameManufacturer 
    {
    get
    {
    return "Manufacturer";
    }
    }

  }
    
}
