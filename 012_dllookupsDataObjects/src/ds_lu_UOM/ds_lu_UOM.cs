/*
 * Wraps rows of the ds_lu_UOM dataset in typed classes: one for the UOM_Base table view and one
 * for lu_UOM_Target. Each wrapper stores only the C1DataRow reference. Its properties read and
 * write fixed column positions, casting on each read and writing straight through on each set, so
 * every wrapper around the same row sees the same edits. Code outside the assembly obtains a
 * wrapper through Obj, which returns null unless the row passes the rowset-name check. The
 * navigation methods follow named relations to parent or child rows and wrap whatever comes back.
 */
using C1.Data;


namespace dl_lookups.DataObjects.ds_lu_UOM
{
 /// <summary>
 /// Maps UOMTypeKey, UOMKey, UOMDesc and BaseFlag to columns 0 to 3. Reads go by index, not by the
 /// FieldName strings, so these positions must match the view's column order.
 /// </summary>
 public class UOM_BaseRow
 {
  C1DataRow _c1DataRow;
  internal UOM_BaseRow(C1DataRow c1DataRow)
  {
   _c1DataRow = c1DataRow;
  }

  /// <summary>
  /// Returns null for a null row, or for a row that fails the check against "ds_lu_UOM" and this
  /// view's name, so callers must test the result before use.
  /// </summary>
  public static UOM_BaseRow Obj( C1.Data.C1DataRow r )
  {
   if (r==null)
    return null;
   if (!r.CheckFullRowsetName( "ds_lu_UOM", TableViewName))
    return null;
   return new UOM_BaseRow( r );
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
    return "UOM_Base";
   }
  }

  public int UOMTypeKey
  {
   get
   {
    // The unboxing cast throws InvalidCastException if the column holds anything but an int. An
    // int can't hold null, so call IsUOMTypeKeyNull first when the column may be empty.
    return (int)_c1DataRow.GetFieldValueNotNull(0);
   }
   set
   {
    _c1DataRow.SetFieldValue(0,value);
   }
  }

  public bool IsUOMTypeKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetUOMTypeKeyNull()
  {
   _c1DataRow.SetFieldValueNull(0);
  }

  public static string FieldNameUOMTypeKey
  {
   get
   {
    return "UOMTypeKey";
   }
  }

  public int UOMKey
  {
   get
   {
    return (int)_c1DataRow.GetFieldValueNotNull(1);
   }
   set
   {
    _c1DataRow.SetFieldValue(1,value);
   }
  }

  public bool IsUOMKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetUOMKeyNull()
  {
   _c1DataRow.SetFieldValueNull(1);
  }

  public static string FieldNameUOMKey
  {
   get
   {
    return "UOMKey";
   }
  }

  public string UOMDesc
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

  public bool IsUOMDescNull()
  {
   return _c1DataRow.IsFieldValueNull(2);
  }

  public void SetUOMDescNull()
  {
   _c1DataRow.SetFieldValueNull(2);
  }

  public static string FieldNameUOMDesc
  {
   get
   {
    return "UOMDesc";
   }
  }

  public bool BaseFlag
  {
   get
   {
    // Unboxes to bool, so the column must hold a bool. The null state is reachable only through
    // IsBaseFlagNull and SetBaseFlagNull.
    return (bool)_c1DataRow.GetFieldValueNotNull(3);
   }
   set
   {
    _c1DataRow.SetFieldValue(3,value);
   }
  }

  public bool IsBaseFlagNull()
  {
   return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetBaseFlagNull()
  {
   _c1DataRow.SetFieldValueNull(3);
  }

  public static string FieldNameBaseFlag
  {
   get
   {
    return "BaseFlag";
   }
  }

  /// <summary>
  /// Walks the "UOMtype_Info - UOM_Base" relation upward and returns null when there is no parent.
  /// The parent is wrapped directly, with no rowset-name check as in Obj.
  /// </summary>
  public dl_lookups.DataObjects.ds_lu_UOM.UOMtype_InfoRow GetUOMtype_InfoRow()
  {
   C1.Data.C1DataRow pr = _c1DataRow.GetParentRow("UOMtype_Info - UOM_Base");
   return pr==null?null:new dl_lookups.DataObjects.ds_lu_UOM.UOMtype_InfoRow(pr);
  }

  public dl_lookups.DataObjects.ds_lu_UOM.UOMRow GetUOMRow()
  {
   C1.Data.C1DataRow pr = _c1DataRow.GetParentRow("UOM - UOM_Base");
   return pr==null?null:new dl_lookups.DataObjects.ds_lu_UOM.UOMRow(pr);
  }

  /// <summary>
  /// Wraps each child on "UOM_Base - UOMConversions" in the order the library returns them. For
  /// example, two children give rslt[0] and rslt[1] over childRows[0] and childRows[1], and no
  /// children give an empty array.
  /// </summary>
  public dl_lookups.DataObjects.ds_lu_UOM.UOMConversionsRow[] GetUOMConversionsRows()
  {
   C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows("UOM_Base - UOMConversions");
   int rowsCount = childRows.Length;
   dl_lookups.DataObjects.ds_lu_UOM.UOMConversionsRow[] rslt = new dl_lookups.DataObjects.ds_lu_UOM.UOMConversionsRow[rowsCount];
   for (int i=0; i<rowsCount; i++)
   {
    rslt[i] = new dl_lookups.DataObjects.ds_lu_UOM.UOMConversionsRow(childRows[i]);
   }
   return rslt;
  }

  /// <summary>
  /// Same literal that GetUOMConversionsRows passes to GetChildRows; changing one without the other
  /// makes them name different relations.
  /// </summary>
  public static string RelationNameUOM_Base___UOMConversions
  {
   get
   {
    return "UOM_Base - UOMConversions";
   }
  }

 }
}
namespace dl_lookups.DataObjects.ds_lu_UOM
{
 /// <summary>
 /// Five columns: UOMTypeKey 0, UOMKey 1, UOMDesc 2, UOMTypeDesc 3 and UOM 4. Unlike UOM_BaseRow,
 /// it only links upward to a parent.
 /// </summary>
 public class lu_UOM_TargetRow
 {
  C1DataRow _c1DataRow;
  internal lu_UOM_TargetRow(C1DataRow c1DataRow)
  {
   _c1DataRow = c1DataRow;
  }

  /// <summary>
  /// Same null-returning check as UOM_BaseRow.Obj, but against the "lu_UOM_Target" view name.
  /// </summary>
  public static lu_UOM_TargetRow Obj( C1.Data.C1DataRow r )
  {
   if (r==null)
    return null;
   if (!r.CheckFullRowsetName( "ds_lu_UOM", TableViewName))
    return null;
   return new lu_UOM_TargetRow( r );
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
    return "lu_UOM_Target";
   }
  }

  public int UOMTypeKey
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

  public bool IsUOMTypeKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(0);
  }

  public void SetUOMTypeKeyNull()
  {
   _c1DataRow.SetFieldValueNull(0);
  }

  public static string FieldNameUOMTypeKey
  {
   get
   {
    return "UOMTypeKey";
   }
  }

  public int UOMKey
  {
   get
   {
    return (int)_c1DataRow.GetFieldValueNotNull(1);
   }
   set
   {
    _c1DataRow.SetFieldValue(1,value);
   }
  }

  public bool IsUOMKeyNull()
  {
   return _c1DataRow.IsFieldValueNull(1);
  }

  public void SetUOMKeyNull()
  {
   _c1DataRow.SetFieldValueNull(1);
  }

  public static string FieldNameUOMKey
  {
   get
   {
    return "UOMKey";
   }
  }

  public string UOMDesc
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

  public bool IsUOMDescNull()
  {
   return _c1DataRow.IsFieldValueNull(2);
  }

  public void SetUOMDescNull()
  {
   _c1DataRow.SetFieldValueNull(2);
  }

  public static string FieldNameUOMDesc
  {
   get
   {
    return "UOMDesc";
   }
  }

  public string UOMTypeDesc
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

  public bool IsUOMTypeDescNull()
  {
   return _c1DataRow.IsFieldValueNull(3);
  }

  public void SetUOMTypeDescNull()
  {
   _c1DataRow.SetFieldValueNull(3);
  }

  public static string FieldNameUOMTypeDesc
  {
   get
   {
    return "UOMTypeDesc";
   }
  }

  public string UOM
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

  public bool IsUOMNull()
  {
   return _c1DataRow.IsFieldValueNull(4);
  }

  public void SetUOMNull()
  {
   _c1DataRow.SetFieldValueNull(4);
  }

  public static string FieldNameUOM
  {
   get
   {
    return "UOM";
   }
  }

  /// <summary>
  /// Follows "UOMtype_Info - lu_UOM_Target" to the parent row, returning null when the row has
  /// none.
  /// </summary>
  public dl_lookups.DataObjects.ds_lu_UOM.UOMtype_InfoRow GetUOMtype_InfoRow()
  {
   C1.Data.C1DataRow pr = _c1DataRow.GetParentRow("UOMtype_Info - lu_UOM_Target");
   return pr==null?null:new dl_lookups.DataObjects.ds_lu_UOM.UOMtype_InfoRow(pr);
  }

 }
}
