/*
 * Wraps the Resource_types_info and Resources views of ds_lu_resources. A resource-type row lists
 * its resources through GetResourcesRows, and each resource finds its type through
 * GetResource_types_infoRow, both over the "Resource_types_info - Resources" relation. Every
 * property maps to a fixed column index, casts on read and writes straight to the shared
 * C1DataRow.
 */
using C1.Data;


namespace dl_lookups.DataObjects.ds_lu_resources
{
 /// <summary>
 /// Two columns: ResourceTypeKey at 0 and ResourceTypeDesc at 1.
 /// </summary>
 public class Resource_types_infoRow
 {
  C1DataRow _c1DataRow;
  internal Resource_types_infoRow(C1DataRow c1DataRow)
  {
   _c1DataRow = c1DataRow;
  }

  /// <summary>
  /// Returns null for a null row or one failing the "ds_lu_resources"/"Resource_types_info" check;
  /// callers must handle null.
  /// </summary>
  public static Resource_types_infoRow Obj( C1.Data.C1DataRow r )
  {
   if (r==null)
    return null;
   if (!r.CheckFullRowsetName( "ds_lu_resources", TableViewName))
    return null;
   return new Resource_types_infoRow( r );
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
    return "Resource_types_info";
   }
  }

  public int ResourceTypeKey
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

  public bool IsResourceTypeKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetResourceTypeKeyNull()
  {
   _c1DataRow.SetFieldValueNull(0);
  }

  public static string FieldNameResourceTypeKey
  {
   get
   {
    return "ResourceTypeKey";
   }
  }

  public string ResourceTypeDesc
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

  public bool IsResourceTypeDescNull()
  {
   return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetResourceTypeDescNull()
  {
   _c1DataRow.SetFieldValueNull(1);
  }

  public static string FieldNameResourceTypeDesc
  {
   get
   {
    return "ResourceTypeDesc";
   }
  }

  /// <summary>
  /// Wraps every child row of this type, in order. An empty child set gives an empty array; for
  /// example, four children give four ResourcesRow wrappers at the same indexes.
  /// </summary>
  public dl_lookups.DataObjects.ds_lu_resources.ResourcesRow[] GetResourcesRows()
  {
   C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("Resource_types_info - Resources");
   int rowsCount = childRows.Length;
   dl_lookups.DataObjects.ds_lu_resources.ResourcesRow[] rslt = new dl_lookups.DataObjects.ds_lu_resources.ResourcesRow[rowsCount];
   for (int i=0; i<rowsCount; i++)
   {
    rslt[i] = new dl_lookups.DataObjects.ds_lu_resources.ResourcesRow(childRows[i]);
   }
   return rslt;
  }

  /// <summary>
  /// Same literal used by both navigation methods in this file; keep all three in step.
  /// </summary>
  public static string RelationNameResource_types_info___Resources
  {
   get
   {
    return "Resource_types_info - Resources";
   }
  }

 }
}
namespace dl_lookups.DataObjects.ds_lu_resources
{
 /// <summary>
 /// Four columns, 0 to 3: ResourceKey, ResourceDesc, ActiveFlag, ResourceTypeKey.
 /// </summary>
 public class ResourcesRow
 {
  C1DataRow _c1DataRow;
  internal ResourcesRow(C1DataRow c1DataRow)
  {
   _c1DataRow = c1DataRow;
  }

  /// <summary>
  /// Null-returning check against the "Resources" view, like the other Obj factories.
  /// </summary>
  public static ResourcesRow Obj( C1.Data.C1DataRow r )
  {
   if (r==null)
    return null;
   if (!r.CheckFullRowsetName( "ds_lu_resources", TableViewName))
    return null;
   return new ResourcesRow( r );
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
    return "Resources";
   }
  }

  public int ResourceKey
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

  public bool IsResourceKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetResourceKeyNull()
  {
   _c1DataRow.SetFieldValueNull(0);
  }

  public static string FieldNameResourceKey
  {
   get
   {
    return "ResourceKey";
   }
  }

  public string ResourceDesc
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

  public bool IsResourceDescNull()
  {
   return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetResourceDescNull()
  {
   _c1DataRow.SetFieldValueNull(1);
  }

  public static string FieldNameResourceDesc
  {
   get
   {
    return "ResourceDesc";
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

  public int ResourceTypeKey
  {
   get
   {
    // Unboxes to int; use IsResourceTypeKeyNull when a resource may have no type value.
    return (int)_c1DataRow.GetFieldValueNotNull(3);
   }
   set
   {
    _c1DataRow.SetFieldValue(3,value);
   }
  }

  public bool IsResourceTypeKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetResourceTypeKeyNull()
  {
   _c1DataRow.SetFieldValueNull(3);
  }

  public static string FieldNameResourceTypeKey
  {
   get
   {
    return "ResourceTypeKey";
   }
  }

  /// <summary>
  /// Looks up the owning type row through the relation and returns null when there is none. The
  /// result is wrapped without the Obj rowset check.
  /// </summary>
  public dl_lookups.DataObjects.ds_lu_resources.Resource_types_infoRow GetResource_types_infoRow()
  {
   C1.Data.C1DataRow pr = _c1DataRow.GetParentRow("Resource_types_info - Resources");
   return pr==null?null:new dl_lookups.DataObjects.ds_lu_resources.Resource_types_infoRow(pr);
  }

 }
}
