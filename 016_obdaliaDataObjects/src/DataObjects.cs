/*
 * Wraps rows of a C1.Data data set in six strongly typed classes, one per rowset, so callers read
 * and write columns as int, bool, string or DateTime properties instead of untyped field values.
 * Each wrapper holds only a reference to one C1DataRow and sends every read, write, null test and
 * null assignment straight to it by fixed column position, so a wrapper caches nothing and always
 * sees the row's current values. A caller passes a raw row to the static Obj factory, which checks
 * the rowset name and returns a wrapper or null. Relation methods then move from one wrapper to
 * parent or child wrappers by relation-name strings. Static properties return the table, column
 * and relation names as text.
 */
using System;

// Strongly typed C1.Data wrappers

namespace obdalia.DataObjects
{
  using C1.Data;
  
  // ROW
  
  public class NutrientTypesRow
  {
  
    /// <summary>
    /// The wrapper's only state, set once by the constructor and never reassigned in this class;
    /// every property and method delegates to it, so two wrappers built over the same row share all
    /// of its field values.
    /// </summary>
    private C1DataRow _c1DataRow;
    
    /// <summary>
    /// Internal and unchecked: unlike Obj, it accepts any row, including one from another rowset,
    /// and relation methods in the other wrappers call it directly. A null argument is stored as is
    /// and surfaces as a NullReferenceException on the first member access, since every member
    /// dereferences the field.
    /// </summary>
    internal NutrientTypesRow(C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Returns null for a null row or for a row whose full rowset name does not match
    /// "NutrientTypes" under the empty first argument; otherwise it builds a new wrapper on each
    /// call, so two calls on the same row give distinct wrapper objects and identity should be
    /// compared through Row.
    /// </summary>
    public static NutrientTypesRow Obj(C1DataRow c1DataRow)
    {
      // The short-circuit || keeps CheckFullRowsetName from being called on a null row.
      if (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "NutrientTypes")))
        return null;
      return new NutrientTypesRow(c1DataRow);
    }
    
    /// <summary>
    /// Gives untyped access to the same row object; changes made through it and through the typed
    /// properties land in one place.
    /// </summary>
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    
    /// <summary>
    /// Returns the same literal that Obj checks against, so renaming the rowset means editing both
    /// strings together.
    /// </summary>
    public static string TableName
    {
      get
      {
        return "NutrientTypes";
      }
    }

    // column NutritionTypeKey

    public int NutritionTypeKey
    {
      get
      {
        // The unboxing cast needs a boxed int exactly: a field holding a boxed long, short or
        // decimal throws InvalidCastException here rather than being converted, even when the
        // number would fit.
        return (int)(this._c1DataRow.GetFieldValueNotNull(0));
      }
      set
      {
        // The int is boxed and written to position 0, the same position the getter, the null test
        // and the null setter use.
        this._c1DataRow.SetFieldValue(0, value);
      }
    }

    /// <summary>
    /// An int property has no null value, so this test is the way to tell a null field apart before
    /// relying on the typed getter.
    /// </summary>
    public bool IsNutritionTypeKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    /// <summary>
    /// The typed setter only takes an int, so clearing the field to null goes through this method
    /// instead.
    /// </summary>
    public void SetNutritionTypeKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    /// <summary>
    /// The accessors address the column by position 0, not by this text, so renaming the column
    /// affects only this string while reordering columns affects only the accessors.
    /// </summary>
    public static string FieldNameNutritionTypeKey
    {
      get
      {
        return "NutritionTypeKey";
      }
    }

    // column ActiveFlag

    public bool ActiveFlag
    {
      get
      {
        // Bool columns unbox the same way: a field stored as a boxed integer 0 or 1 throws
        // InvalidCastException, because only a boxed bool unboxes to bool.
        return (bool)(this._c1DataRow.GetFieldValueNotNull(1));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsActiveFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetActiveFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameActiveFlag
    {
      get
      {
        return "ActiveFlag";
      }
    }

    // column NutrientTypeDesc

    public string NutrientTypeDesc
    {
      get
      {
        // A reference cast, not an unboxing: a null object passes through as a null string without
        // throwing, while a value of any non-string type throws InvalidCastException.
        return (string)(this._c1DataRow.GetFieldValueNotNull(2));
      }
      set
      {
        // The value goes to the row unchanged, including a null reference; SetNutrientTypeDescNull
        // is the separate call that marks the field null.
        this._c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsNutrientTypeDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetNutrientTypeDescNull()
    {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameNutrientTypeDesc
    {
      get
      {
        return "NutrientTypeDesc";
      }
    }

    // column NutrientGroupKey

    public int NutrientGroupKey
    {
      get
      {
        return (int)(this._c1DataRow.GetFieldValueNotNull(3));
      }
      set
      {
        this._c1DataRow.SetFieldValue(3, value);
      }
    }

    public bool IsNutrientGroupKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(3);
    }
    
    public void SetNutrientGroupKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(3);
    }
    
    public static string FieldNameNutrientGroupKey
    {
      get
      {
        return "NutrientGroupKey";
      }
    }

    // column BreadFlag

    public bool BreadFlag
    {
      get
      {
        // From here on the flag columns occupy positions 4 through 27 in declaration order, one
        // bool property each, so inserting a column into the rowset shifts every later position
        // and all four accessors of each shifted column must change.
        return (bool)(this._c1DataRow.GetFieldValueNotNull(4));
      }
      set
      {
        this._c1DataRow.SetFieldValue(4, value);
      }
    }

    public bool IsBreadFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(4);
    }
    
    public void SetBreadFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(4);
    }
    
    public static string FieldNameBreadFlag
    {
      get
      {
        return "BreadFlag";
      }
    }

    // column RedMeatFlag

    public bool RedMeatFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(5));
      }
      set
      {
        this._c1DataRow.SetFieldValue(5, value);
      }
    }

    public bool IsRedMeatFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(5);
    }
    
    public void SetRedMeatFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(5);
    }
    
    public static string FieldNameRedMeatFlag
    {
      get
      {
        return "RedMeatFlag";
      }
    }

    // column MixedFlag

    public bool MixedFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(6));
      }
      set
      {
        this._c1DataRow.SetFieldValue(6, value);
      }
    }

    public bool IsMixedFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(6);
    }
    
    public void SetMixedFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(6);
    }
    
    public static string FieldNameMixedFlag
    {
      get
      {
        return "MixedFlag";
      }
    }

    // column CheeseFlag

    public bool CheeseFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(7));
      }
      set
      {
        this._c1DataRow.SetFieldValue(7, value);
      }
    }

    public bool IsCheeseFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(7);
    }
    
    public void SetCheeseFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(7);
    }
    
    public static string FieldNameCheeseFlag
    {
      get
      {
        return "CheeseFlag";
      }
    }

    // column SaturFatsFlag

    public bool SaturFatsFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(8));
      }
      set
      {
        this._c1DataRow.SetFieldValue(8, value);
      }
    }

    public bool IsSaturFatsFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(8);
    }
    
    public void SetSaturFatsFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(8);
    }
    
    public static string FieldNameSaturFatsFlag
    {
      get
      {
        return "SaturFatsFlag";
      }
    }

    // column SweetsFlag

    public bool SweetsFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(9));
      }
      set
      {
        this._c1DataRow.SetFieldValue(9, value);
      }
    }

    public bool IsSweetsFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(9);
    }
    
    public void SetSweetsFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(9);
    }
    
    public static string FieldNameSweetsFlag
    {
      get
      {
        return "SweetsFlag";
      }
    }

    // column FruitFlag

    public bool FruitFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(10));
      }
      set
      {
        this._c1DataRow.SetFieldValue(10, value);
      }
    }

    public bool IsFruitFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(10);
    }
    
    public void SetFruitFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(10);
    }
    
    public static string FieldNameFruitFlag
    {
      get
      {
        return "FruitFlag";
      }
    }

    // column VeggieFlag

    public bool VeggieFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(11));
      }
      set
      {
        this._c1DataRow.SetFieldValue(11, value);
      }
    }

    public bool IsVeggieFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(11);
    }
    
    public void SetVeggieFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(11);
    }
    
    public static string FieldNameVeggieFlag
    {
      get
      {
        return "VeggieFlag";
      }
    }

    // column CerialFlag

    public bool CerialFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(12));
      }
      set
      {
        this._c1DataRow.SetFieldValue(12, value);
      }
    }

    public bool IsCerialFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(12);
    }
    
    public void SetCerialFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(12);
    }
    
    public static string FieldNameCerialFlag
    {
      get
      {
        return "CerialFlag";
      }
    }

    // column PastaFlag

    public bool PastaFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(13));
      }
      set
      {
        this._c1DataRow.SetFieldValue(13, value);
      }
    }

    public bool IsPastaFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(13);
    }
    
    public void SetPastaFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(13);
    }
    
    public static string FieldNamePastaFlag
    {
      get
      {
        return "PastaFlag";
      }
    }

    // column WhiteMeatFlag

    public bool WhiteMeatFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(14));
      }
      set
      {
        this._c1DataRow.SetFieldValue(14, value);
      }
    }

    public bool IsWhiteMeatFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(14);
    }
    
    public void SetWhiteMeatFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(14);
    }
    
    public static string FieldNameWhiteMeatFlag
    {
      get
      {
        return "WhiteMeatFlag";
      }
    }

    // column FishFlag

    public bool FishFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(15));
      }
      set
      {
        this._c1DataRow.SetFieldValue(15, value);
      }
    }

    public bool IsFishFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(15);
    }
    
    public void SetFishFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(15);
    }
    
    public static string FieldNameFishFlag
    {
      get
      {
        return "FishFlag";
      }
    }

    // column ShellFishFlag

    public bool ShellFishFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(16));
      }
      set
      {
        this._c1DataRow.SetFieldValue(16, value);
      }
    }

    public bool IsShellFishFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(16);
    }
    
    public void SetShellFishFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(16);
    }
    
    public static string FieldNameShellFishFlag
    {
      get
      {
        return "ShellFishFlag";
      }
    }

    // column NutsFlag

    public bool NutsFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(17));
      }
      set
      {
        this._c1DataRow.SetFieldValue(17, value);
      }
    }

    public bool IsNutsFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(17);
    }
    
    public void SetNutsFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(17);
    }
    
    public static string FieldNameNutsFlag
    {
      get
      {
        return "NutsFlag";
      }
    }

    // column BeansFlag

    public bool BeansFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(18));
      }
      set
      {
        this._c1DataRow.SetFieldValue(18, value);
      }
    }

    public bool IsBeansFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(18);
    }
    
    public void SetBeansFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(18);
    }
    
    public static string FieldNameBeansFlag
    {
      get
      {
        return "BeansFlag";
      }
    }

    // column OilFlag

    public bool OilFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(19));
      }
      set
      {
        this._c1DataRow.SetFieldValue(19, value);
      }
    }

    public bool IsOilFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(19);
    }
    
    public void SetOilFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(19);
    }
    
    public static string FieldNameOilFlag
    {
      get
      {
        return "OilFlag";
      }
    }

    // column TofuFlag

    public bool TofuFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(20));
      }
      set
      {
        this._c1DataRow.SetFieldValue(20, value);
      }
    }

    public bool IsTofuFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(20);
    }
    
    public void SetTofuFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(20);
    }
    
    public static string FieldNameTofuFlag
    {
      get
      {
        return "TofuFlag";
      }
    }

    // column MilkFlag

    public bool MilkFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(21));
      }
      set
      {
        this._c1DataRow.SetFieldValue(21, value);
      }
    }

    public bool IsMilkFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(21);
    }
    
    public void SetMilkFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(21);
    }
    
    public static string FieldNameMilkFlag
    {
      get
      {
        return "MilkFlag";
      }
    }

    // column EggsFlag

    public bool EggsFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(22));
      }
      set
      {
        this._c1DataRow.SetFieldValue(22, value);
      }
    }

    public bool IsEggsFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(22);
    }
    
    public void SetEggsFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(22);
    }
    
    public static string FieldNameEggsFlag
    {
      get
      {
        return "EggsFlag";
      }
    }

    // column SodaFlag

    public bool SodaFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(23));
      }
      set
      {
        this._c1DataRow.SetFieldValue(23, value);
      }
    }

    public bool IsSodaFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(23);
    }
    
    public void SetSodaFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(23);
    }
    
    public static string FieldNameSodaFlag
    {
      get
      {
        return "SodaFlag";
      }
    }

    // column BeerFlag

    public bool BeerFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(24));
      }
      set
      {
        this._c1DataRow.SetFieldValue(24, value);
      }
    }

    public bool IsBeerFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(24);
    }
    
    public void SetBeerFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(24);
    }
    
    public static string FieldNameBeerFlag
    {
      get
      {
        return "BeerFlag";
      }
    }

    // column WineFlag

    public bool WineFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(25));
      }
      set
      {
        this._c1DataRow.SetFieldValue(25, value);
      }
    }

    public bool IsWineFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(25);
    }
    
    public void SetWineFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(25);
    }
    
    public static string FieldNameWineFlag
    {
      get
      {
        return "WineFlag";
      }
    }

    // column HotDrinksFlag

    public bool HotDrinksFlag
    {
      get
      {
        return (bool)(this._c1DataRow.GetFieldValueNotNull(26));
      }
      set
      {
        this._c1DataRow.SetFieldValue(26, value);
      }
    }

    public bool IsHotDrinksFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(26);
    }
    
    public void SetHotDrinksFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(26);
    }
    
    public static string FieldNameHotDrinksFlag
    {
      get
      {
        return "HotDrinksFlag";
      }
    }

    // column AlcoholFlag

    public bool AlcoholFlag
    {
      get
      {
        // Position 27 is the highest index this class uses, so the row must carry at least 28
        // fields for every accessor here to resolve.
        return (bool)(this._c1DataRow.GetFieldValueNotNull(27));
      }
      set
      {
        this._c1DataRow.SetFieldValue(27, value);
      }
    }

    public bool IsAlcoholFlagNull()
    {
      return this._c1DataRow.IsFieldValueNull(27);
    }
    
    public void SetAlcoholFlagNull()
    {
      this._c1DataRow.SetFieldValueNull(27);
    }
    
    public static string FieldNameAlcoholFlag
    {
      get
      {
        return "AlcoholFlag";
      }
    }
    
    /// <summary>
    /// Returns null when the row has no parent under this relation; otherwise it wraps the parent
    /// through NutrientGroupsRow's internal constructor, skipping the name check that Obj performs,
    /// and builds a new wrapper on each call.
    /// </summary>
    public NutrientGroupsRow GetNutrientGroupsRow()
    {
      // The relation is reached only through this literal; no static property in this class
      // returns it, unlike the child relation name further down.
      C1DataRow c1DataRow = this._c1DataRow.GetParentRow("NutrientGroups - NutrientTypes");
      if (c1DataRow == null)
        return null;
      return new NutrientGroupsRow(c1DataRow);
    }
    
    /// <summary>
    /// Returns an array with one wrapper per child row, in the order GetChildRows gives them; with
    /// no children the result is an empty array, not null. For example, three child rows give
    /// cs[0], cs[1] and cs[2] wrapping c1DataRowCollection[0], [1] and [2].
    /// </summary>
    public NutrientsRow[] GetNutrientsRows()
    {
      C1DataRow[] c1DataRowCollection = this._c1DataRow.GetChildRows("NutrientTypes - Nutrients");
      int children = c1DataRowCollection.Length;
      // Sized to the exact child count, so the array has no unused null slots after the loop fills
      // it.
      NutrientsRow[] cs = new NutrientsRow[children];
      for (int i = 0; (i < children); i = (i + 1))
      {
        // Children are wrapped through the internal constructor, without a check on the rowset
        // name.
        cs[i] = new NutrientsRow(c1DataRowCollection[i]);
      }
      return cs;
    }
    
    /// <summary>
    /// Same text as the literal passed to GetChildRows in GetNutrientsRows; the two strings are
    /// independent, so changing the relation name means editing both.
    /// </summary>
    public static string RelationNameNutrientTypes___Nutrients
    {
      get
      {
        return "NutrientTypes - Nutrients";
      }
    }
  }
  
  // ROW
  
  public class NutrientTypes_InfoRow
  {
  
    private C1DataRow _c1DataRow;
    
    internal NutrientTypes_InfoRow(C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    
    /// <summary>
    /// Checks for "NutrientTypes_Info", a different rowset from NutrientTypes, so a NutrientTypes
    /// row gives null here even though both rowsets have a NutritionTypeKey column.
    /// </summary>
    public static NutrientTypes_InfoRow Obj(C1DataRow c1DataRow)
    {
      if (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "NutrientTypes_Info")))
        return null;
      return new NutrientTypes_InfoRow(c1DataRow);
    }
    
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    
    public static string TableName
    {
      get
      {
        return "NutrientTypes_Info";
      }
    }

    // column NutritionTypeKey

    public int NutritionTypeKey
    {
      get
      {
        // Positions belong to each wrapper's own rowset: here position 0 is the key and positions
        // 1 and 2 are strings, whereas in NutrientTypesRow position 1 is the bool ActiveFlag.
        return (int)(this._c1DataRow.GetFieldValueNotNull(0));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsNutritionTypeKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetNutritionTypeKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameNutritionTypeKey
    {
      get
      {
        return "NutritionTypeKey";
      }
    }

    // column NutritientGroupDesc

    public string NutritientGroupDesc
    {
      get
      {
        // The property, its null methods and FieldNameNutritientGroupDesc all use this same
        // spelling, so the column name in the rowset and every caller must match it.
        return (string)(this._c1DataRow.GetFieldValueNotNull(1));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsNutritientGroupDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetNutritientGroupDescNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameNutritientGroupDesc
    {
      get
      {
        return "NutritientGroupDesc";
      }
    }

    // column NutrientTypeDesc

    public string NutrientTypeDesc
    {
      get
      {
        return (string)(this._c1DataRow.GetFieldValueNotNull(2));
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsNutrientTypeDescNull()
    {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetNutrientTypeDescNull()
    {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameNutrientTypeDesc
    {
      get
      {
        return "NutrientTypeDesc";
      }
    }
    
    /// <summary>
    /// Builds NutrientsRow wrappers the same way NutrientTypesRow does, but through a different
    /// relation name, so the two methods can return different child sets for the same key.
    /// </summary>
    public NutrientsRow[] GetNutrientsRows()
    {
      // The literal matches RelationNameNutrientTypes_Info___Nutrients below; both must change
      // together.
      C1DataRow[] c1DataRowCollection = this._c1DataRow.GetChildRows("NutrientTypes_Info - Nutrients");
      int children = c1DataRowCollection.Length;
      NutrientsRow[] cs = new NutrientsRow[children];
      for (int i = 0; (i < children); i = (i + 1))
      {
        cs[i] = new NutrientsRow(c1DataRowCollection[i]);
      }
      return cs;
    }
    
    public static string RelationNameNutrientTypes_Info___Nutrients
    {
      get
      {
        return "NutrientTypes_Info - Nutrients";
      }
    }
  }
  
  // ROW
  
  public class ShopComp_ItemListRow
  {
  
    private C1DataRow _c1DataRow;
    
    internal ShopComp_ItemListRow(C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    
    public static ShopComp_ItemListRow Obj(C1DataRow c1DataRow)
    {
      // Null comes back for a null row or a row outside "ShopComp_ItemList"; each successful call
      // creates a fresh wrapper.
      if (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "ShopComp_ItemList")))
        return null;
      return new ShopComp_ItemListRow(c1DataRow);
    }
    
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    
    public static string TableName
    {
      get
      {
        return "ShopComp_ItemList";
      }
    }

    // column ShoppingItemKey

    public int ShoppingItemKey
    {
      get
      {
        // This rowset has two columns: an int key at position 0 and a string at position 1.
        return (int)(this._c1DataRow.GetFieldValueNotNull(0));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsShoppingItemKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetShoppingItemKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameShoppingItemKey
    {
      get
      {
        return "ShoppingItemKey";
      }
    }

    // column Item

    public string Item
    {
      get
      {
        // The string cast lets a null object through as a null reference; only a non-string object
        // throws.
        return (string)(this._c1DataRow.GetFieldValueNotNull(1));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsItemNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetItemNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameItem
    {
      get
      {
        return "Item";
      }
    }
    
    /// <summary>
    /// Returns one ShopList_ItemCompareRow wrapper per child row in the order received, and an
    /// empty array when there are none.
    /// </summary>
    public ShopList_ItemCompareRow[] GetShopList_ItemCompareRows()
    {
      // The relation is named by this literal, which repeats the value returned by
      // RelationNameShopComp_ItemList___ShopList_ItemCompare.
      C1DataRow[] c1DataRowCollection = this._c1DataRow.GetChildRows("ShopComp_ItemList - ShopList_ItemCompare");
      int children = c1DataRowCollection.Length;
      ShopList_ItemCompareRow[] cs = new ShopList_ItemCompareRow[children];
      for (int i = 0; (i < children); i = (i + 1))
      {
        cs[i] = new ShopList_ItemCompareRow(c1DataRowCollection[i]);
      }
      return cs;
    }
    
    public static string RelationNameShopComp_ItemList___ShopList_ItemCompare
    {
      get
      {
        return "ShopComp_ItemList - ShopList_ItemCompare";
      }
    }
  }
  
  // ROW
  
  public class ShopComp_ListRow
  {
  
    private C1DataRow _c1DataRow;
    
    internal ShopComp_ListRow(C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    
    public static ShopComp_ListRow Obj(C1DataRow c1DataRow)
    {
      // Null comes back for a null row or a row outside "ShopComp_List"; this class offers no
      // relation navigation, so it is reached only through Obj or through code inside the
      // assembly.
      if (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "ShopComp_List")))
        return null;
      return new ShopComp_ListRow(c1DataRow);
    }
    
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    
    public static string TableName
    {
      get
      {
        return "ShopComp_List";
      }
    }

    // column ShoppingListKey

    public int ShoppingListKey
    {
      get
      {
        return (int)(this._c1DataRow.GetFieldValueNotNull(0));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsShoppingListKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetShoppingListKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameShoppingListKey
    {
      get
      {
        return "ShoppingListKey";
      }
    }

    // column ListName

    public string ListName
    {
      get
      {
        return (string)(this._c1DataRow.GetFieldValueNotNull(1));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsListNameNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetListNameNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameListName
    {
      get
      {
        return "ListName";
      }
    }

    // column ListDate

    public DateTime ListDate
    {
      get
      {
        // The unboxing cast needs a boxed DateTime; a date stored as text, for example, throws
        // InvalidCastException, because no parsing or conversion happens here.
        return (DateTime)(this._c1DataRow.GetFieldValueNotNull(2));
      }
      set
      {
        // The DateTime is boxed and written to position 2 without any conversion.
        this._c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsListDateNull()
    {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetListDateNull()
    {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameListDate
    {
      get
      {
        return "ListDate";
      }
    }
  }
  
  // ROW
  
  public class ShopEvent_AthleteInfoRow
  {
  
    private C1DataRow _c1DataRow;
    
    internal ShopEvent_AthleteInfoRow(C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    
    public static ShopEvent_AthleteInfoRow Obj(C1DataRow c1DataRow)
    {
      // Null comes back for a null row or a row outside "ShopEvent_AthleteInfo".
      if (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "ShopEvent_AthleteInfo")))
        return null;
      return new ShopEvent_AthleteInfoRow(c1DataRow);
    }
    
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    
    public static string TableName
    {
      get
      {
        return "ShopEvent_AthleteInfo";
      }
    }

    // column AthleteKey

    public int AthleteKey
    {
      get
      {
        // Same two-column layout as ShopComp_ItemListRow: an int key at position 0 and a string at
        // position 1.
        return (int)(this._c1DataRow.GetFieldValueNotNull(0));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsAthleteKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetAthleteKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameAthleteKey
    {
      get
      {
        return "AthleteKey";
      }
    }

    // column AthleteName

    public string AthleteName
    {
      get
      {
        return (string)(this._c1DataRow.GetFieldValueNotNull(1));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsAthleteNameNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetAthleteNameNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameAthleteName
    {
      get
      {
        return "AthleteName";
      }
    }
  }
  
  // ROW
  
  public class ShopEvent_EventInfoRow
  {
  
    private C1DataRow _c1DataRow;
    
    internal ShopEvent_EventInfoRow(C1DataRow c1DataRow)
    {
      this._c1DataRow = c1DataRow;
    }
    
    public static ShopEvent_EventInfoRow Obj(C1DataRow c1DataRow)
    {
      // Null comes back for a null row or a row outside "ShopEvent_EventInfo"; otherwise each call
      // gives a new wrapper.
      if (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("", "ShopEvent_EventInfo")))
        return null;
      return new ShopEvent_EventInfoRow(c1DataRow);
    }
    
    public C1DataRow Row
    {
      get
      {
        return this._c1DataRow;
      }
    }
    
    public static string TableName
    {
      get
      {
        return "ShopEvent_EventInfo";
      }
    }

    // column ShoppingEventKey

    public int ShoppingEventKey
    {
      get
      {
        return (int)(this._c1DataRow.GetFieldValueNotNull(0));
      }
      set
      {
        this._c1DataRow.SetFieldValue(0, value);
      }
    }

    public bool IsShoppingEventKeyNull()
    {
      return this._c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetShoppingEventKeyNull()
    {
      this._c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameShoppingEventKey
    {
      get
      {
        return "ShoppingEventKey";
      }
    }

    // column ShoppingDate

    public DateTime ShoppingDate
    {
      get
      {
        // The date column sits at position 1 here but at position 2 in ShopComp_ListRow, so
        // position numbers cannot be copied between wrapper classes.
        return (DateTime)(this._c1DataRow.GetFieldValueNotNull(1));
      }
      set
      {
        this._c1DataRow.SetFieldValue(1, value);
      }
    }

    public bool IsShoppingDateNull()
    {
      return this._c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetShoppingDateNull()
    {
      this._c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameShoppingDate
    {
      get
      {
        return "ShoppingDate";
      }
    }

    // column VendorName

    public string VendorName
    {
      get
      {
        return (string)(this._c1DataRow.GetFieldValueNotNull(2));
      }
      set
      {
        this._c1DataRow.SetFieldValue(2, value);
      }
    }

    public bool IsVendorNameNull()
    {
      return this._c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetVendorNameNull()
    {
      this._c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameVendorName
    {
      get
      {
        return "VendorName";
      }
    }

    // column VendorShopName

    public string VendorShopName
    {
      get
      {
        // Position 3 is the highest used by this class, so the row must carry at least four
        // fields.
        return (string)(this._c1DataRow.GetFieldValueNotNull(3));
      }
      set
      {
        this._c1DataRow.SetFieldValue(3, value);
      }
    }

    public bool IsVendorShopNameNull()
    {
      return this._c1DataRow.IsFieldValueNull(3);
    }
    
    public void SetVendorShopNameNull()
    {
      this._c1DataRow.SetFieldValueNull(3);
    }
    
    public static string FieldNameVendorShopName
    {
      get
      {
        return "VendorShopName";
      }
    }
    
    /// <summary>
    /// Returns null when the row has no parent under "ShoppingEvents - ShopEvent_EventInfo";
    /// otherwise it wraps the parent through ShoppingEventsRow's internal constructor with no
    /// rowset name check, and returns a new wrapper on each call.
    /// </summary>
    public ShoppingEventsRow GetShoppingEventsRow()
    {
      C1DataRow c1DataRow = this._c1DataRow.GetParentRow("ShoppingEvents - ShopEvent_EventInfo");
      if (c1DataRow == null)
        return null;
      return new ShoppingEventsRow(c1DataRow);
    }
  }
}
