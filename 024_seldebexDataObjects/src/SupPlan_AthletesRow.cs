/*
 * Typed wrapper for a row of the SupPlan_Athletes rowset, with AthleteKey at ordinal 0 and
 * AthleteName at ordinal 1, each with a null test, a null setter and a static column name; Obj
 * returns null unless the row is non-null and belongs to that rowset.
 */
namespace seldebex.DataObjects
{
public class SupPlan_AthletesRow
{
private C1.Data.C1DataRow _c1DataRow;
internal SupPlan_AthletesRow(C1.Data.C1DataRow row)
{
_c1DataRow = row;
}
public static SupPlan_AthletesRow Obj(C1.Data.C1DataRow r)
{
if (r == null || !r.CheckFullRowsetName("", "SupPlan_Athletes"))
return null;
return new SupPlan_AthletesRow(r);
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
return "SupPlan_Athletes";
}
}
public int AthleteKey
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
public bool IsAthleteKeyNull()
{
return _c1DataRow.IsFieldValueNull(0);
}
public void SetAthleteKeyNull()
{
_c1DataRow.SetFieldValueNull(0);
}
public static string FieldNameAthleteKey
{
get
{
return "AthleteKey";
}
}
public string AthleteName
{
get
{
// Call IsAthleteNameNull first when the column may hold no value.
return (string)(_c1DataRow.GetFieldValueNotNull(1));
}
set
{
_c1DataRow.SetFieldValue(1, (object)value);
}
}
public bool IsAthleteNameNull()
{
return _c1DataRow.IsFieldValueNull(1);
}
public void SetAthleteNameNull()
{
_c1DataRow.SetFieldValueNull(1);
}
public static string FieldNameAthleteName
{
get
{
return "AthleteName";
}
}
}
}
