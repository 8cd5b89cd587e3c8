/*
 * Gives typed access to rows of the Containers view in the ds_lu_containers dataset. It maps a
 * key, a description and two flags to column positions 0 to 3. Reads cast the stored value, writes
 * go straight to the wrapped row, and the IsXNull and SetXNull pairs handle nulls that the typed
 * properties can't express.
 */
using C1.Data;


namespace dl_lookups.DataObjects.ds_lu_containers
{
 /// <summary>
 /// Has no relation methods, so navigation to other tables goes through Row and the library
 /// directly.
 /// </summary>
 public class ContainersRow
 {
  C1DataRow _c1DataRow;
  internal ContainersRow(C1DataRow c1DataRow)
  {
   _c1DataRow = c1DataRow;
  }

  /// <summary>
  /// Returns null for a null row or for one that fails the "ds_lu_containers"/"Containers" check.
  /// The internal constructor leaves this as the only way in for outside code.
  /// </summary>
  public static ContainersRow Obj( C1.Data.C1DataRow r )
  {
   if (r==null)
    return null;
   if (!r.CheckFullRowsetName( "ds_lu_containers", TableViewName))
    return null;
   return new ContainersRow( r );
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
    return "Containers";
   }
  }

  public int ContainerKey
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

  public bool IsContainerKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetContainerKeyNull()
  {
   _c1DataRow.SetFieldValueNull(0);
  }

  public static string FieldNameContainerKey
  {
   get
   {
    return "ContainerKey";
   }
  }

  public string ContainerDesc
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

  public bool IsContainerDescNull()
  {
   return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetContainerDescNull()
  {
   _c1DataRow.SetFieldValueNull(1);
  }

  public static string FieldNameContainerDesc
  {
   get
   {
    return "ContainerDesc";
   }
  }

  public bool ActiveFlag
  {
   get
   {
    // Unboxes to bool, so a non-bool value throws. Check IsActiveFlagNull first if the column can
    // be empty.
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

  public bool DefaultFlag
  {
   get
   {
    return (bool)_c1DataRow.GetFieldValueNotNull(3);
   }
   set
   {
    _c1DataRow.SetFieldValue(3,value);
   }
  }

  public bool IsDefaultFlagNull()
  {
   return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetDefaultFlagNull()
  {
   _c1DataRow.SetFieldValueNull(3);
  }

  public static string FieldNameDefaultFlag
  {
   get
   {
    return "DefaultFlag";
   }
  }

 }
}
