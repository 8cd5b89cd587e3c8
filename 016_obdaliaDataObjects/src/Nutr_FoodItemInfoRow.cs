/*
 * Gives typed access to a Nutr_FoodItemInfo row: an ingredient key and four description strings at
 * positions 0 to 4. It links one level up to the Ingredients parent and one level down to
 * ShoppingItems children. Both navigations use relation names written as string literals, and each
 * related row is wrapped in its own typed class.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_FoodItemInfoRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_FoodItemInfoRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_FoodItemInfoRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // Rows that are null or from another rowset give null instead of a wrapper.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_FoodItemInfo")))
    	return null;
    
    return new Nutr_FoodItemInfoRow(c1DataRow);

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
    get {return "Nutr_FoodItemInfo";}

    }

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

    public string FoodItemTypeDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
    }
    set
    {
    _c1DataRow.SetFieldValue(1, value);}}

    public bool IsFoodItemTypeDescNull()
    {
    return _c1DataRow.IsFieldValueNull(1);
    }

    public void SetFoodItemTypeDescNull()
    {
    _c1DataRow.SetFieldValueNull(1);
    }


    public static string FieldNameFoodItemTypeDesc 
    {
    get
    {
    return "FoodItemTypeDesc";
    }
    }

    public string ManufacturerDesc
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
    }
    set
    {
    _c1DataRow.SetFieldValue(2, value);}}

    public bool IsManufacturerDescNull()
    {
    return _c1DataRow.IsFieldValueNull(2);
    }

    public void SetManufacturerDescNull()
    {
    _c1DataRow.SetFieldValueNull(2);
    }


    public static string FieldNameManufacturerDesc 
    {
    get
    {
    return "ManufacturerDesc";
    }
    }

    /// <summary>
    /// Positions 1 to 4 are all strings that are read and written independently; none is computed
    /// from the key.
    /// </summary>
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

    public string IngredientName
    {
    get
    {
    return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
    }
    set
    {
    _c1DataRow.SetFieldValue(4, value);}}

    public bool IsIngredientNameNull()
    {
    return _c1DataRow.IsFieldValueNull(4);
    }

    public void SetIngredientNameNull()
    {
    _c1DataRow.SetFieldValueNull(4);
    }


    public static string FieldNameIngredientName 
    {
    get
    {
    return "IngredientName";
    }
    }

    public IngredientsRow GetIngredientsRow()
    {
    // Finds the parent through the relation named by this string; a missing link gives null.
    C1DataRow parentRow = _c1DataRow.GetParentRow("Ingredients - Nutr_FoodItemInfo");
    if(parentRow == null)
    	return null;
    
    return new IngredientsRow(parentRow);

    }

    /// <summary>
    /// This name is the same string used by GetShoppingItemsRows below, so the two must be changed
    /// together.
    /// </summary>
    public static string RelationNameNutr_FoodItemInfo___ShoppingItems
    {get {return "Nutr_FoodItemInfo - ShoppingItems";}}

    public ShoppingItemsRow[] GetShoppingItemsRows()
    {
    // The relation name is repeated here as a literal instead of being read from the property
    // above.
    C1DataRow[] childRows = _c1DataRow.GetChildRows("Nutr_FoodItemInfo - ShoppingItems");
    // The result array has one slot for each child, so a row with no children gives an empty array
    // rather than null.
    ShoppingItemsRow[] rows = new ShoppingItemsRow[childRows.Length];
    // Wraps the children in the same order as the returned array, building each wrapper directly
    // without a rowset-name check.
    for(int i = 0; i < childRows.Length; i++)
    	rows[i] = new ShoppingItemsRow(childRows[i]);
    
    return rows;

    }
  }
    
}
