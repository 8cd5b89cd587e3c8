/*
 * Typed wrapper for a row of the SupPlan_DayInfo rowset. Obj checks the rowset before it wraps a
 * row, and the two columns are read and written by ordinal, each with null helpers and a static
 * name. GetSupplementPlanDaysRow follows the named relation to the parent day row and returns null
 * when there is none.
 */
namespace seldebex.DataObjects
{
public class SupPlan_DayInfoRow
{
private C1.Data.C1DataRow _c1DataRow;
internal SupPlan_DayInfoRow(C1.Data.C1DataRow row)
{
_c1DataRow = row;
}
public static SupPlan_DayInfoRow Obj(C1.Data.C1DataRow r)
{
if (r == null || !r.CheckFullRowsetName("", "SupPlan_DayInfo"))
return null;
return new SupPlan_DayInfoRow(r);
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
return "SupPlan_DayInfo";
}
}
public int SupplementPlanDayKey
{
get
{
return (int)(_c1DataRow.GetFieldValueNotNull(0));
}
set
{
_c1DataRow.SetFieldValue(0, (object)value);
}
}
public bool IsSupplementPlanDayKeyNull()
{
return _c1DataRow.IsFieldValueNull(0);
}
public void SetSupplementPlanDayKeyNull()
{
_c1DataRow.SetFieldValueNull(0);
}
public static string FieldNameSupplementPlanDayKey
{
get
{
return "SupplementPlanDayKey";
}
}
public string Day_Info
{
get
{
return (string)(_c1DataRow.GetFieldValueNotNull(1));
}
set
{
_c1DataRow.SetFieldValue(1, (object)value);
}
}
public bool IsDay_InfoNull()
{
return _c1DataRow.IsFieldValueNull(1);
}
public void SetDay_InfoNull()
{
_c1DataRow.SetFieldValueNull(1);
}
public static string FieldNameDay_Info
{
get
{
// The stored column name has a space, unlike the property name Day_Info, so any lookup by name
// must use this string.
return "Day Info";
}
}
public SupplementPlanDaysRow GetSupplementPlanDaysRow()
{
C1.Data.C1DataRow temp = _c1DataRow.GetParentRow("SupplementPlanDays - SupPlan_DayInfo");
if (temp == null)
return null;
return new SupplementPlanDaysRow(temp);
}
}
}
