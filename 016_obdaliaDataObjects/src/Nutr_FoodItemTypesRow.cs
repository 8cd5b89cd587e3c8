/*
 * Wraps a Nutr_FoodItemTypes row with typed access to FoodItemTypeKey (field 0, int) and
 * FoodItemTypeDesc (field 1, string). Obj rejects null rows and rows from other rowsets, and the
 * setters write into the wrapped row in place.
 */
using C1.Data;

namespace obdalia.DataObjects
{
  public class Nutr_FoodItemTypesRow
  {

    private C1DataRow _c1DataRow;

    internal Nutr_FoodItemTypesRow(C1DataRow c1DataRow)
    {
    _c1DataRow = c1DataRow;
    }

    public static Nutr_FoodItemTypesRow Obj(C1.Data.C1DataRow c1DataRow)
    {
    // Returns null unless the row belongs to the Nutr_FoodItemTypes rowset.
    if(c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "Nutr_FoodItemTypes")))
    	return null;
    
    return new Nutr_FoodItemTypesRow(c1DataRow);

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
    get {return "Nutr_FoodItemTypes";}

    }

    public int FoodItemTypeKey
    {
    get
    {
    return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
    }
    set
    {
    _c1DataRow.SetFieldValue(0, value);}}

    public bool IsFoodItemTypeKeyNull()
    {
    return _c1DataRow.IsFieldValueNull(0);
    }

    public void SetFoodItemTypeKeyNull()
    {
    _c1DataRow.SetFieldValueNull(0);
    }


    public static string FieldNameFoodItemTypeKey 
    {
    get
    {
    return "FoodItemTypeKey";
    }
    }

    public string FoodItemTypeDesc
    {
    get
    {
    // Field 1 must be the description column for this cast to string to hold.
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

  }
    
}
