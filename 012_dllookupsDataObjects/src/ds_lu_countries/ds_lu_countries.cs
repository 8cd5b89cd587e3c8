/*
 * Provides typed wrappers for the Countries and States views of the ds_lu_countries dataset,
 * linked by the "Countries - States" relation. CountriesRow reaches its states through
 * GetStatesRows, and StatesRow reaches back through GetCountriesRow, both using that one relation
 * name. Each property reads or writes a fixed column index with a cast, and each has IsXNull and
 * SetXNull companions for the null state. Obj is the checked entry point for outside code, while
 * the navigation methods wrap related rows without that check.
 */
using C1.Data;


namespace dl_lookups.DataObjects.ds_lu_countries
{
 /// <summary>
 /// Eight columns, 0 to 7: CountryKey, ActiveFlag, CountryDesc, CuisineDesc, OtherFlag, DisplaySeq,
 /// DefaultFlag, CountryCode. The order here, not alphabetical order, decides each index.
 /// </summary>
 public class CountriesRow
 {
  C1DataRow _c1DataRow;
  internal CountriesRow(C1DataRow c1DataRow)
  {
   _c1DataRow = c1DataRow;
  }

  /// <summary>
  /// Yields null, not an exception, for a null row or a row outside "ds_lu_countries"/"Countries".
  /// </summary>
  public static CountriesRow Obj( C1.Data.C1DataRow r )
  {
   if (r==null)
    return null;
   if (!r.CheckFullRowsetName( "ds_lu_countries", TableViewName))
    return null;
   return new CountriesRow( r );
  }

  public C1.Data.C1DataRow Row
  {
   get
   {
    return _c1DataRow;
   }
  }

  public static string TableViewName
  {
   get
   {
    return "Countries";
   }
  }

  public int CountryKey
  {
   get
   {
    return (int)_c1DataRow.GetFieldValueNotNull(0);
   }
   set
   {
    _c1DataRow.SetFieldValue(0,value);
   }
  }

  public bool IsCountryKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetCountryKeyNull()
  {
   _c1DataRow.SetFieldValueNull(0);
  }

  public static string FieldNameCountryKey
  {
   get
   {
    return "CountryKey";
   }
  }

  public bool ActiveFlag
  {
   get
   {
    return (bool)_c1DataRow.GetFieldValueNotNull(1);
   }
   set
   {
    _c1DataRow.SetFieldValue(1,value);
   }
  }

  public bool IsActiveFlagNull()
  {
   return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetActiveFlagNull()
  {
   _c1DataRow.SetFieldValueNull(1);
  }

  public static string FieldNameActiveFlag
  {
   get
   {
    return "ActiveFlag";
   }
  }

  public string CountryDesc
  {
   get
   {
    return (string)_c1DataRow.GetFieldValueNotNull(2);
   }
   set
   {
    _c1DataRow.SetFieldValue(2,value);
   }
  }

  public bool IsCountryDescNull()
  {
   return _c1DataRow.IsFieldValueNull(2);
  }

  public void SetCountryDescNull()
  {
   _c1DataRow.SetFieldValueNull(2);
  }

  public static string FieldNameCountryDesc
  {
   get
   {
    return "CountryDesc";
   }
  }

  public string CuisineDesc
  {
   get
   {
    return (string)_c1DataRow.GetFieldValueNotNull(3);
   }
   set
   {
    _c1DataRow.SetFieldValue(3,value);
   }
  }

  public bool IsCuisineDescNull()
  {
   return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetCuisineDescNull()
  {
   _c1DataRow.SetFieldValueNull(3);
  }

  public static string FieldNameCuisineDesc
  {
   get
   {
    return "CuisineDesc";
   }
  }

  public bool OtherFlag
  {
   get
   {
    return (bool)_c1DataRow.GetFieldValueNotNull(4);
   }
   set
   {
    _c1DataRow.SetFieldValue(4,value);
   }
  }

  public bool IsOtherFlagNull()
  {
   return _c1DataRow.IsFieldValueNull(4);
  }

  public void SetOtherFlagNull()
  {
   _c1DataRow.SetFieldValueNull(4);
  }

  public static string FieldNameOtherFlag
  {
   get
   {
    return "OtherFlag";
   }
  }

  public int DisplaySeq
  {
   get
   {
    // Unboxes to int, so an empty DisplaySeq must be tested with IsDisplaySeqNull rather than
    // read.
    return (int)_c1DataRow.GetFieldValueNotNull(5);
   }
   set
   {
    _c1DataRow.SetFieldValue(5,value);
   }
  }

  public bool IsDisplaySeqNull()
  {
   return _c1DataRow.IsFieldValueNull(5);
  }

  public void SetDisplaySeqNull()
  {
   _c1DataRow.SetFieldValueNull(5);
  }

  public static string FieldNameDisplaySeq
  {
   get
   {
    return "DisplaySeq";
   }
  }

  public bool DefaultFlag
  {
   get
   {
    return (bool)_c1DataRow.GetFieldValueNotNull(6);
   }
   set
   {
    _c1DataRow.SetFieldValue(6,value);
   }
  }

  public bool IsDefaultFlagNull()
  {
   return _c1DataRow.IsFieldValueNull(6);
  }

  public void SetDefaultFlagNull()
  {
   _c1DataRow.SetFieldValueNull(6);
  }

  public static string FieldNameDefaultFlag
  {
   get
   {
    return "DefaultFlag";
   }
  }

  public string CountryCode
  {
   get
   {
    return (string)_c1DataRow.GetFieldValueNotNull(7);
   }
   set
   {
    _c1DataRow.SetFieldValue(7,value);
   }
  }

  public bool IsCountryCodeNull()
  {
   return _c1DataRow.IsFieldValueNull(7);
  }

  public void SetCountryCodeNull()
  {
   _c1DataRow.SetFieldValueNull(7);
  }

  public static string FieldNameCountryCode
  {
   get
   {
    return "CountryCode";
   }
  }

  /// <summary>
  /// Builds one StatesRow per child on "Countries - States", keeping the order of the child rows.
  /// For example, a country with three state rows gives a three-element array, where rslt[2] wraps
  /// childRows[2]; a country without states gives an empty array.
  /// </summary>
  public dl_lookups.DataObjects.ds_lu_countries.StatesRow[] GetStatesRows()
  {
   C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Countries - States");
   int rowsCount = childRows.Length;
   dl_lookups.DataObjects.ds_lu_countries.StatesRow[] rslt = new dl_lookups.DataObjects.ds_lu_countries.StatesRow[rowsCount];
   for (int i=0; i<rowsCount; i++)
   {
    rslt[i] = new dl_lookups.DataObjects.ds_lu_countries.StatesRow(childRows[i]);
   }
   return rslt;
  }

  /// <summary>
  /// Also used by StatesRow.GetCountriesRow, so renaming the relation means changing this literal
  /// and both method calls together.
  /// </summary>
  public static string RelationNameCountries___States
  {
   get
   {
    return "Countries - States";
   }
  }

 }
}
namespace dl_lookups.DataObjects.ds_lu_countries
{
 /// <summary>
 /// Six columns, 0 to 5: StateKey, StateDesc, ActiveFlag, Seq, StateCode, CountryKey. CountryKey at
 /// index 5 holds the country key value as a plain int.
 /// </summary>
 public class StatesRow
 {
  C1DataRow _c1DataRow;
  internal StatesRow(C1DataRow c1DataRow)
  {
   _c1DataRow = c1DataRow;
  }

  public static StatesRow Obj( C1.Data.C1DataRow r )
  {
   if (r==null)
    return null;
   if (!r.CheckFullRowsetName( "ds_lu_countries", TableViewName))
    return null;
   return new StatesRow( r );
  }

  public C1.Data.C1DataRow Row
  {
   get
   {
    return _c1DataRow;
   }
  }

  public static string TableViewName
  {
   get
   {
    return "States";
   }
  }

  public int StateKey
  {
   get
   {
    return (int)_c1DataRow.GetFieldValueNotNull(0);
   }
   set
   {
    _c1DataRow.SetFieldValue(0,value);
   }
  }

  public bool IsStateKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetStateKeyNull()
  {
   _c1DataRow.SetFieldValueNull(0);
  }

  public static string FieldNameStateKey
  {
   get
   {
    return "StateKey";
   }
  }

  public string StateDesc
  {
   get
   {
    return (string)_c1DataRow.GetFieldValueNotNull(1);
   }
   set
   {
    _c1DataRow.SetFieldValue(1,value);
   }
  }

  public bool IsStateDescNull()
  {
   return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetStateDescNull()
  {
   _c1DataRow.SetFieldValueNull(1);
  }

  public static string FieldNameStateDesc
  {
   get
   {
    return "StateDesc";
   }
  }

  public bool ActiveFlag
  {
   get
   {
    return (bool)_c1DataRow.GetFieldValueNotNull(2);
   }
   set
   {
    _c1DataRow.SetFieldValue(2,value);
   }
  }

  public bool IsActiveFlagNull()
  {
   return _c1DataRow.IsFieldValueNull(2);
  }

  public void SetActiveFlagNull()
  {
   _c1DataRow.SetFieldValueNull(2);
  }

  public static string FieldNameActiveFlag
  {
   get
   {
    return "ActiveFlag";
   }
  }

  public int Seq
  {
   get
   {
    return (int)_c1DataRow.GetFieldValueNotNull(3);
   }
   set
   {
    _c1DataRow.SetFieldValue(3,value);
   }
  }

  public bool IsSeqNull()
  {
   return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetSeqNull()
  {
   _c1DataRow.SetFieldValueNull(3);
  }

  public static string FieldNameSeq
  {
   get
   {
    return "Seq";
   }
  }

  public string StateCode
  {
   get
   {
    return (string)_c1DataRow.GetFieldValueNotNull(4);
   }
   set
   {
    _c1DataRow.SetFieldValue(4,value);
   }
  }

  public bool IsStateCodeNull()
  {
   return _c1DataRow.IsFieldValueNull(4);
  }

  public void SetStateCodeNull()
  {
   _c1DataRow.SetFieldValueNull(4);
  }

  public static string FieldNameStateCode
  {
   get
   {
    return "StateCode";
   }
  }

  public int CountryKey
  {
   get
   {
    // Reading this property gives only the int; the matching CountriesRow comes from
    // GetCountriesRow.
    return (int)_c1DataRow.GetFieldValueNotNull(5);
   }
   set
   {
    _c1DataRow.SetFieldValue(5,value);
   }
  }

  public bool IsCountryKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(5);
  }

  public void SetCountryKeyNull()
  {
   _c1DataRow.SetFieldValueNull(5);
  }

  public static string FieldNameCountryKey
  {
   get
   {
    return "CountryKey";
   }
  }

  /// <summary>
  /// Walks "Countries - States" upward, the reverse of CountriesRow.GetStatesRows, and returns null
  /// when no parent row exists.
  /// </summary>
  public dl_lookups.DataObjects.ds_lu_countries.CountriesRow GetCountriesRow()
  {
   C1.Data.C1DataRow pr = _c1DataRow.GetParentRow("Countries - States");
   return pr==null?null:new dl_lookups.DataObjects.ds_lu_countries.CountriesRow(pr);
  }

 }
}
