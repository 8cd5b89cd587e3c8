/*
 * Typed wrapper for a row of the SupPlan_TimingInfo rowset. Obj accepts only non-null rows of that
 * rowset, and the key and text columns are accessed by ordinal, each with null tests, null setters
 * and static names. GetSupplementPlanTimingRow follows the named relation up to the parent timing
 * row or returns null.
 */
namespace seldebex.DataObjects
{
public class SupPlan_TimingInfoRow
{
private C1.Data.C1DataRow _c1DataRow;
internal SupPlan_TimingInfoRow(C1.Data.C1DataRow row)
{
_c1DataRow = row;
}
public static SupPlan_TimingInfoRow Obj(C1.Data.C1DataRow r)
{
if (r == null || !r.CheckFullRowsetName("", "SupPlan_TimingInfo"))
return null;
return new SupPlan_TimingInfoRow(r);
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
return "SupPlan_TimingInfo";
}
}
public int SupplementPlanTimingKey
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
public bool IsSupplementPlanTimingKeyNull()
{
return _c1DataRow.IsFieldValueNull(0);
}
public void SetSupplementPlanTimingKeyNull()
{
_c1DataRow.SetFieldValueNull(0);
}
public static string FieldNameSupplementPlanTimingKey
{
get
{
return "SupplementPlanTimingKey";
}
}
public string Timing_Info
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
public bool IsTiming_InfoNull()
{
return _c1DataRow.IsFieldValueNull(1);
}
public void SetTiming_InfoNull()
{
_c1DataRow.SetFieldValueNull(1);
}
public static string FieldNameTiming_Info
{
get
{
// Returns "Timing Info" with a space, which differs from the property name Timing_Info, so
// name-based access has to use this value.
return "Timing Info";
}
}
public SupplementPlanTimingRow GetSupplementPlanTimingRow()
{
C1.Data.C1DataRow temp = _c1DataRow.GetParentRow("SupplementPlanTiming - SupPlan_TimingInfo");
if (temp == null)
return null;
return new SupplementPlanTimingRow(temp);
}
}
}
