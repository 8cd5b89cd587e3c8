/*
 * Wraps one row of the AthleteSupplementPlans rowset in typed members, so callers read and write
 * its five columns by property instead of by index and casts. Obj is the public way in: it wraps a
 * row only after checking the row's rowset, while the constructor stays internal. Each column has
 * a property at a fixed ordinal, an Is...Null test, a Set...Null call and a static column-name
 * string. GetSupplementPlansRow follows a named relation up to the parent plan row.
 */
namespace seldebex.DataObjects
{
public class AthleteSupplementPlansRow
{
private C1.Data.C1DataRow _c1DataRow;
internal AthleteSupplementPlansRow(C1.Data.C1DataRow row)
{
_c1DataRow = row;
}
public static AthleteSupplementPlansRow Obj(C1.Data.C1DataRow r)
{
// A null row or a row from any other rowset gives null instead of a wrapper, so callers must test
// the result.
if (r == null || !r.CheckFullRowsetName("", "AthleteSupplementPlans"))
return null;
return new AthleteSupplementPlansRow(r);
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
get
{
return "AthleteSupplementPlans";
}
}
public int AthleteSupplementPlanKey
{
get
{
// The ordinal must match the column's position in the rowset, and the unboxing cast needs a boxed
// int, so call IsAthleteSupplementPlanKeyNull first when the key may be unset.
return (int)(_c1DataRow.GetFieldValueNotNull(0));
}
set
{
_c1DataRow.SetFieldValue(0, (object)value);
}
}
public bool IsAthleteSupplementPlanKeyNull()
{
return _c1DataRow.IsFieldValueNull(0);
}
public void SetAthleteSupplementPlanKeyNull()
{
_c1DataRow.SetFieldValueNull(0);
}
public static string FieldNameAthleteSupplementPlanKey
{
get
{
return "AthleteSupplementPlanKey";
}
}
public int AthleteKey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(1));
}
set
{
_c1DataRow.SetFieldValue(1, (object)value);
}
}
public bool IsAthleteKeyNull()
{
return _c1DataRow.IsFieldValueNull(1);
}
public void SetAthleteKeyNull()
{
_c1DataRow.SetFieldValueNull(1);
}
public static string FieldNameAthleteKey
{
get
{
return "AthleteKey";
}
}
public int SupplementPlanKey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(2));
}
set
{
_c1DataRow.SetFieldValue(2, (object)value);
}
}
public bool IsSupplementPlanKeyNull()
{
return _c1DataRow.IsFieldValueNull(2);
}
public void SetSupplementPlanKeyNull()
{
_c1DataRow.SetFieldValueNull(2);
}
public static string FieldNameSupplementPlanKey
{
get
{
return "SupplementPlanKey";
}
}
public bool ActiveFlag
{
get
{
return (bool)(_c1DataRow.GetFieldValueNotNull(3));
}
set
{
_c1DataRow.SetFieldValue(3, (object)value);
}
}
public bool IsActiveFlagNull()
{
return _c1DataRow.IsFieldValueNull(3);
}
public void SetActiveFlagNull()
{
_c1DataRow.SetFieldValueNull(3);
}
public static string FieldNameActiveFlag
{
get
{
return "ActiveFlag";
}
}
public string Notes
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(4));
}
set
{
_c1DataRow.SetFieldValue(4, (object)value);
}
}
public bool IsNotesNull()
{
return _c1DataRow.IsFieldValueNull(4);
}
public void SetNotesNull()
{
_c1DataRow.SetFieldValueNull(4);
}
public static string FieldNameNotes
{
get
{
return "Notes";
}
}
public SupplementPlansRow GetSupplementPlansRow()
{
C1.Data.C1DataRow temp = _c1DataRow.GetParentRow("SupplementPlans - AthleteSupplementPlans");
if (temp == null)
return null;
return new SupplementPlansRow(temp);
}
}
}
