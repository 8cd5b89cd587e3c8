/*
 * Typed wrappers over C1DataRow objects, one class per table, let callers read and write columns
 * by property name instead of by ordinal. A caller gets a wrapper from the static Obj factory,
 * which returns null unless the row passes CheckFullRowsetName for that class's table. Each column
 * then maps to a fixed ordinal through a typed getter and setter, an IsXNull test, a SetXNull
 * clear and a static FieldNameX string. StudiesRow and StudResult_AnswerInfoRow also follow named
 * relations to wrap related child or parent rows. All reads and writes go straight to the shared
 * underlying row; no wrapper keeps any state of its own besides that reference.
 */
using System;
using System.Runtime.CompilerServices;
using System.Xml.Schema;
using C1.Data;
#pragma warning disable 1591

/// <summary>
/// Has no fields and an empty constructor, so making one does nothing beyond creating the object;
/// it sits outside the ixnolix.DataObjects namespace.
/// </summary>
public class C1DataObjectsAssemblyManager 
{
	public C1DataObjectsAssemblyManager()
	{
	}
}

namespace ixnolix.DataObjects {
/// <summary>
/// Wraps a Stud_Importance row with an int key at ordinal 0 and a string description at ordinal 1.
/// </summary>
public class Stud_ImportanceRow 
{
    /// <summary>
    /// The only state; every property and method below reads or writes through this reference, so
    /// two wrappers over one row see each other's changes.
    /// </summary>
    private C1DataRow _c1DataRow;
    /// <summary>
    /// Internal, so code outside the assembly must go through Obj; this constructor stores the row
    /// with no null or table check.
    /// </summary>
    internal Stud_ImportanceRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Returns null for a null row or one whose rowset name check fails, otherwise a new wrapper on
    /// each call, so callers must test the result before use.
    /// </summary>
    public static Stud_ImportanceRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        // The table string here must match TableName below; if they drift apart, Obj rejects every
        // genuine Stud_Importance row.
        if (!row.CheckFullRowsetName("", "Stud_Importance"))
        {
            return null;
        }
        return new Stud_ImportanceRow(row);
    }

    
    /// <summary>
    /// Exposes the wrapped row for calls these typed members do not cover; edits made through it
    /// show up in the typed properties.
    /// </summary>
    public C1DataRow Row 
    {
        get 
        {
            return _c1DataRow;
        }
    }
    
    /// <summary>
    /// Same literal that Obj checks against; change both together.
    /// </summary>
    public static string TableName 
    {
        get 
        {
            return "Stud_Importance";
        }
    }
    
    /// <summary>
    /// Ordinal 0 is fixed in code, so a column reorder in the table silently points this property
    /// at a different field.
    /// </summary>
    public int ImportanceKey 
    {
        get 
        {
            // The unboxing cast needs a boxed int; any other stored type throws
            // InvalidCastException, so callers unsure of a value can test IsImportanceKeyNull
            // first.
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    /// <summary>
    /// Reads the null state of ordinal 0 without touching the typed getter.
    /// </summary>
    public bool IsImportanceKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    /// <summary>
    /// The int setter cannot store null, so this is the only way to clear the key.
    /// </summary>
    public void SetImportanceKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    /// <summary>
    /// Returns the column name for ordinal 0, for code that addresses fields by name rather than
    /// through the typed property.
    /// </summary>
    public static string FieldNameImportanceKey 
    {
        get 
        {
            return ("ImportanceKey");
        }
    }
    /// <summary>
    /// String column at ordinal 1; the cast throws InvalidCastException if the stored value is not
    /// a string.
    /// </summary>
    public string ImportanceDesc 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsImportanceDescNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    /// <summary>
    /// Clears ordinal 1; assigning a C# null through the setter passes null to SetFieldValue
    /// instead, which may not behave the same.
    /// </summary>
    public void SetImportanceDescNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameImportanceDesc 
    {
        get 
        {
            return ("ImportanceDesc");
        }
    }
}

/// <summary>
/// Wraps a Stud_Questions row: int QuestionKey at ordinal 0 and string QuestionDesc at ordinal 1.
/// </summary>
public class Stud_QuestionsRow 
{
    private C1DataRow _c1DataRow;
    internal Stud_QuestionsRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Same guard pattern as the other Obj factories, but checked against Stud_Questions, so a row
    /// from another table with the same column layout still yields null.
    /// </summary>
    public static Stud_QuestionsRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Stud_Questions"))
        {
            return null;
        }
        return new Stud_QuestionsRow(row);
    }

    
    public C1DataRow Row 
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
            return "Stud_Questions";
        }
    }
    
    /// <summary>
    /// Unboxes ordinal 0 to int; Stud_Supl_QuestionRow also has a QuestionKey at ordinal 0, but
    /// each wrapper only accepts its own table through Obj.
    /// </summary>
    public int QuestionKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsQuestionKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetQuestionKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameQuestionKey 
    {
        get 
        {
            return ("QuestionKey");
        }
    }
    /// <summary>
    /// String at ordinal 1; use IsQuestionDescNull before reading when the column can be null.
    /// </summary>
    public string QuestionDesc 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsQuestionDescNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetQuestionDescNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameQuestionDesc 
    {
        get 
        {
            return ("QuestionDesc");
        }
    }
}

/// <summary>
/// Wraps a Stud_Studies row with StudyKey at 0 and StudyName at 1; StudiesRow uses the same two
/// ordinals for its first columns but a different table name.
/// </summary>
public class Stud_StudiesRow 
{
    private C1DataRow _c1DataRow;
    internal Stud_StudiesRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Rejects any row that is not from Stud_Studies, including a Studies row with matching first
    /// columns.
    /// </summary>
    public static Stud_StudiesRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Stud_Studies"))
        {
            return null;
        }
        return new Stud_StudiesRow(row);
    }

    
    public C1DataRow Row 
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
            return "Stud_Studies";
        }
    }
    
    /// <summary>
    /// Int key at ordinal 0, read by unboxing the stored object.
    /// </summary>
    public int StudyKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsStudyKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetStudyKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameStudyKey 
    {
        get 
        {
            return ("StudyKey");
        }
    }
    /// <summary>
    /// String at ordinal 1, written back through SetFieldValue with the same index.
    /// </summary>
    public string StudyName 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsStudyNameNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetStudyNameNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameStudyName 
    {
        get 
        {
            return ("StudyName");
        }
    }
}

/// <summary>
/// Wraps a Stud_StudyTypes row: int key at ordinal 0, string description at ordinal 1.
/// </summary>
public class Stud_StudyTypesRow 
{
    private C1DataRow _c1DataRow;
    internal Stud_StudyTypesRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Returns null on a null input or a table name mismatch, otherwise a fresh wrapper.
    /// </summary>
    public static Stud_StudyTypesRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Stud_StudyTypes"))
        {
            return null;
        }
        return new Stud_StudyTypesRow(row);
    }

    
    public C1DataRow Row 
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
            return "Stud_StudyTypes";
        }
    }
    
    /// <summary>
    /// Key at ordinal 0; StudiesRow.StudyTypeKey holds a value of the same name at ordinal 7 of the
    /// Studies table.
    /// </summary>
    public int StudyTypeKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsStudyTypeKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetStudyTypeKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameStudyTypeKey 
    {
        get 
        {
            return ("StudyTypeKey");
        }
    }
    /// <summary>
    /// Description string at ordinal 1.
    /// </summary>
    public string StudyTypeDesc 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsStudyTypeDescNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetStudyTypeDescNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameStudyTypeDesc 
    {
        get 
        {
            return ("StudyTypeDesc");
        }
    }
}

/// <summary>
/// Wraps a Stud_Supl_Question row; its text column is named Question, not QuestionDesc as in
/// Stud_QuestionsRow.
/// </summary>
public class Stud_Supl_QuestionRow 
{
    private C1DataRow _c1DataRow;
    internal Stud_Supl_QuestionRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Checks the row against Stud_Supl_Question before wrapping.
    /// </summary>
    public static Stud_Supl_QuestionRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Stud_Supl_Question"))
        {
            return null;
        }
        return new Stud_Supl_QuestionRow(row);
    }

    
    public C1DataRow Row 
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
            return "Stud_Supl_Question";
        }
    }
    
    /// <summary>
    /// Int at ordinal 0.
    /// </summary>
    public int QuestionKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsQuestionKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetQuestionKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameQuestionKey 
    {
        get 
        {
            return ("QuestionKey");
        }
    }
    /// <summary>
    /// String at ordinal 1; the field name string is "Question".
    /// </summary>
    public string Question 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsQuestionNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetQuestionNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameQuestion 
    {
        get 
        {
            return ("Question");
        }
    }
}

/// <summary>
/// Wraps a Stud_Supplements row with four columns: an int key at 0 and three strings at ordinals 1
/// to 3.
/// </summary>
public class Stud_SupplementsRow 
{
    private C1DataRow _c1DataRow;
    internal Stud_SupplementsRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Returns null unless the row belongs to Stud_Supplements.
    /// </summary>
    public static Stud_SupplementsRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Stud_Supplements"))
        {
            return null;
        }
        return new Stud_SupplementsRow(row);
    }

    
    public C1DataRow Row 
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
            return "Stud_Supplements";
        }
    }
    
    /// <summary>
    /// Int key at ordinal 0.
    /// </summary>
    public int SupplementKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsSupplementKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetSupplementKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameSupplementKey 
    {
        get 
        {
            return ("SupplementKey");
        }
    }
    public string SupplementName 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsSupplementNameNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetSupplementNameNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameSupplementName 
    {
        get 
        {
            return ("SupplementName");
        }
    }
    /// <summary>
    /// String at ordinal 2; the ordinals of the four columns run 0, 1, 2, 3 in declaration order.
    /// </summary>
    public string ManufacturerDesc 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(2);
        }
        set 
        {
            _c1DataRow.SetFieldValue(2, value);
        }
    }
 
    public bool IsManufacturerDescNull()
    {
        return _c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetManufacturerDescNull()
    {
        _c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameManufacturerDesc 
    {
        get 
        {
            return ("ManufacturerDesc");
        }
    }
    /// <summary>
    /// String at ordinal 3, the last column this wrapper maps.
    /// </summary>
    public string SupplementManufDesc 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(3);
        }
        set 
        {
            _c1DataRow.SetFieldValue(3, value);
        }
    }
 
    public bool IsSupplementManufDescNull()
    {
        return _c1DataRow.IsFieldValueNull(3);
    }
    
    public void SetSupplementManufDescNull()
    {
        _c1DataRow.SetFieldValueNull(3);
    }
    
    public static string FieldNameSupplementManufDesc 
    {
        get 
        {
            return ("SupplementManufDesc");
        }
    }
}

/// <summary>
/// Wraps a Stud_TestGroups row; its key property is named StudyTestGroupKey even though the table
/// is Stud_TestGroups.
/// </summary>
public class Stud_TestGroupsRow 
{
    private C1DataRow _c1DataRow;
    internal Stud_TestGroupsRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Checks against Stud_TestGroups before wrapping.
    /// </summary>
    public static Stud_TestGroupsRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Stud_TestGroups"))
        {
            return null;
        }
        return new Stud_TestGroupsRow(row);
    }

    
    public C1DataRow Row 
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
            return "Stud_TestGroups";
        }
    }
    
    /// <summary>
    /// Int at ordinal 0.
    /// </summary>
    public int StudyTestGroupKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsStudyTestGroupKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetStudyTestGroupKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameStudyTestGroupKey 
    {
        get 
        {
            return ("StudyTestGroupKey");
        }
    }
    /// <summary>
    /// String at ordinal 1.
    /// </summary>
    public string TestGroupName 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsTestGroupNameNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetTestGroupNameNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameTestGroupName 
    {
        get 
        {
            return ("TestGroupName");
        }
    }
}

/// <summary>
/// Wraps a Stud_TestGroupTypes row: int key at 0, string description at 1.
/// </summary>
public class Stud_TestGroupTypesRow 
{
    private C1DataRow _c1DataRow;
    internal Stud_TestGroupTypesRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Returns null on a null row or a table name mismatch.
    /// </summary>
    public static Stud_TestGroupTypesRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Stud_TestGroupTypes"))
        {
            return null;
        }
        return new Stud_TestGroupTypesRow(row);
    }

    
    public C1DataRow Row 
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
            return "Stud_TestGroupTypes";
        }
    }
    
    /// <summary>
    /// Int at ordinal 0.
    /// </summary>
    public int TestGroupTypeKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsTestGroupTypeKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetTestGroupTypeKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameTestGroupTypeKey 
    {
        get 
        {
            return ("TestGroupTypeKey");
        }
    }
    /// <summary>
    /// String at ordinal 1.
    /// </summary>
    public string TestGroupTypeDesc 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsTestGroupTypeDescNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetTestGroupTypeDescNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameTestGroupTypeDesc 
    {
        get 
        {
            return ("TestGroupTypeDesc");
        }
    }
}

/// <summary>
/// Wraps a Stud_UOMclass row; the table name and the property names differ in case (UOMclass and
/// UOMClassKey), and the string literals must keep their exact spelling.
/// </summary>
public class Stud_UOMclassRow 
{
    private C1DataRow _c1DataRow;
    internal Stud_UOMclassRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Compares against "Stud_UOMclass" with that exact casing.
    /// </summary>
    public static Stud_UOMclassRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Stud_UOMclass"))
        {
            return null;
        }
        return new Stud_UOMclassRow(row);
    }

    
    public C1DataRow Row 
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
            return "Stud_UOMclass";
        }
    }
    
    /// <summary>
    /// Int at ordinal 0.
    /// </summary>
    public int UOMClassKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsUOMClassKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetUOMClassKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameUOMClassKey 
    {
        get 
        {
            return ("UOMClassKey");
        }
    }
    /// <summary>
    /// String at ordinal 1.
    /// </summary>
    public string UOMClassDesc 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsUOMClassDescNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetUOMClassDescNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameUOMClassDesc 
    {
        get 
        {
            return ("UOMClassDesc");
        }
    }
}

/// <summary>
/// Wraps a Studies row with twenty mapped columns at ordinals 0 to 19, and follows three child
/// relations and one parent relation to other typed rows.
/// </summary>
public class StudiesRow 
{
    private C1DataRow _c1DataRow;
    internal StudiesRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Checks against the Studies table, so Stud_Studies rows are rejected even though their first
    /// two columns line up.
    /// </summary>
    public static StudiesRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "Studies"))
        {
            return null;
        }
        return new StudiesRow(row);
    }

    
    public C1DataRow Row 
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
            return "Studies";
        }
    }
    
    /// <summary>
    /// Int at ordinal 0, the first of the twenty mapped ordinals.
    /// </summary>
    public int StudyKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsStudyKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetStudyKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameStudyKey 
    {
        get 
        {
            return ("StudyKey");
        }
    }
    public string StudyName 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsStudyNameNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetStudyNameNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameStudyName 
    {
        get 
        {
            return ("StudyName");
        }
    }
    /// <summary>
    /// String at ordinal 2.
    /// </summary>
    public string StudyDesc 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(2);
        }
        set 
        {
            _c1DataRow.SetFieldValue(2, value);
        }
    }
 
    public bool IsStudyDescNull()
    {
        return _c1DataRow.IsFieldValueNull(2);
    }
    
    public void SetStudyDescNull()
    {
        _c1DataRow.SetFieldValueNull(2);
    }
    
    public static string FieldNameStudyDesc 
    {
        get 
        {
            return ("StudyDesc");
        }
    }
    /// <summary>
    /// Unboxes ordinal 3 to bool; the stored value must be a boxed bool, otherwise
    /// InvalidCastException.
    /// </summary>
    public bool StudyActiveFlag 
    {
        get 
        {
            return (bool) _c1DataRow.GetFieldValueNotNull(3);
        }
        set 
        {
            _c1DataRow.SetFieldValue(3, value);
        }
    }
 
    public bool IsStudyActiveFlagNull()
    {
        return _c1DataRow.IsFieldValueNull(3);
    }
    
    public void SetStudyActiveFlagNull()
    {
        _c1DataRow.SetFieldValueNull(3);
    }
    
    public static string FieldNameStudyActiveFlag 
    {
        get 
        {
            return ("StudyActiveFlag");
        }
    }
    /// <summary>
    /// Int at ordinal 4.
    /// </summary>
    public int SeqNo 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(4);
        }
        set 
        {
            _c1DataRow.SetFieldValue(4, value);
        }
    }
 
    public bool IsSeqNoNull()
    {
        return _c1DataRow.IsFieldValueNull(4);
    }
    
    public void SetSeqNoNull()
    {
        _c1DataRow.SetFieldValueNull(4);
    }
    
    public static string FieldNameSeqNo 
    {
        get 
        {
            return ("SeqNo");
        }
    }
    /// <summary>
    /// Unboxes ordinal 5 to DateTime, which needs a boxed DateTime. DateTime is a value type, so a
    /// missing date can only be stored with SetStudyStartDateNull and detected with
    /// IsStudyStartDateNull.
    /// </summary>
    public DateTime StudyStartDate 
    {
        get 
        {
            return (DateTime) _c1DataRow.GetFieldValueNotNull(5);
        }
        set 
        {
            _c1DataRow.SetFieldValue(5, value);
        }
    }
 
    public bool IsStudyStartDateNull()
    {
        return _c1DataRow.IsFieldValueNull(5);
    }
    
    public void SetStudyStartDateNull()
    {
        _c1DataRow.SetFieldValueNull(5);
    }
    
    public static string FieldNameStudyStartDate 
    {
        get 
        {
            return ("StudyStartDate");
        }
    }
    /// <summary>
    /// DateTime at ordinal 6, with the same null handling as StudyStartDate.
    /// </summary>
    public DateTime StudyEndDate 
    {
        get 
        {
            return (DateTime) _c1DataRow.GetFieldValueNotNull(6);
        }
        set 
        {
            _c1DataRow.SetFieldValue(6, value);
        }
    }
 
    public bool IsStudyEndDateNull()
    {
        return _c1DataRow.IsFieldValueNull(6);
    }
    
    public void SetStudyEndDateNull()
    {
        _c1DataRow.SetFieldValueNull(6);
    }
    
    public static string FieldNameStudyEndDate 
    {
        get 
        {
            return ("StudyEndDate");
        }
    }
    /// <summary>
    /// Int at ordinal 7; GetStudyTypesRow below reaches the related parent through a named
    /// relation, not through this value.
    /// </summary>
    public int StudyTypeKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(7);
        }
        set 
        {
            _c1DataRow.SetFieldValue(7, value);
        }
    }
 
    public bool IsStudyTypeKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(7);
    }
    
    public void SetStudyTypeKeyNull()
    {
        _c1DataRow.SetFieldValueNull(7);
    }
    
    public static string FieldNameStudyTypeKey 
    {
        get 
        {
            return ("StudyTypeKey");
        }
    }
    /// <summary>
    /// Int at ordinal 8.
    /// </summary>
    public int SitesNbr 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(8);
        }
        set 
        {
            _c1DataRow.SetFieldValue(8, value);
        }
    }
 
    public bool IsSitesNbrNull()
    {
        return _c1DataRow.IsFieldValueNull(8);
    }
    
    public void SetSitesNbrNull()
    {
        _c1DataRow.SetFieldValueNull(8);
    }
    
    public static string FieldNameSitesNbr 
    {
        get 
        {
            return ("SitesNbr");
        }
    }
    public int PlannedSubjects 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(9);
        }
        set 
        {
            _c1DataRow.SetFieldValue(9, value);
        }
    }
 
    public bool IsPlannedSubjectsNull()
    {
        return _c1DataRow.IsFieldValueNull(9);
    }
    
    public void SetPlannedSubjectsNull()
    {
        _c1DataRow.SetFieldValueNull(9);
    }
    
    public static string FieldNamePlannedSubjects 
    {
        get 
        {
            return ("PlannedSubjects");
        }
    }
    public int EvaluableSubjects 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(10);
        }
        set 
        {
            _c1DataRow.SetFieldValue(10, value);
        }
    }
 
    public bool IsEvaluableSubjectsNull()
    {
        return _c1DataRow.IsFieldValueNull(10);
    }
    
    public void SetEvaluableSubjectsNull()
    {
        _c1DataRow.SetFieldValueNull(10);
    }
    
    public static string FieldNameEvaluableSubjects 
    {
        get 
        {
            return ("EvaluableSubjects");
        }
    }
    /// <summary>
    /// String at ordinal 11; ordinals 11 to 19 are all string columns.
    /// </summary>
    public string Objectives 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(11);
        }
        set 
        {
            _c1DataRow.SetFieldValue(11, value);
        }
    }
 
    public bool IsObjectivesNull()
    {
        return _c1DataRow.IsFieldValueNull(11);
    }
    
    public void SetObjectivesNull()
    {
        _c1DataRow.SetFieldValueNull(11);
    }
    
    public static string FieldNameObjectives 
    {
        get 
        {
            return ("Objectives");
        }
    }
    public string StudyDesign 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(12);
        }
        set 
        {
            _c1DataRow.SetFieldValue(12, value);
        }
    }
 
    public bool IsStudyDesignNull()
    {
        return _c1DataRow.IsFieldValueNull(12);
    }
    
    public void SetStudyDesignNull()
    {
        _c1DataRow.SetFieldValueNull(12);
    }
    
    public static string FieldNameStudyDesign 
    {
        get 
        {
            return ("StudyDesign");
        }
    }
    public string Population 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(13);
        }
        set 
        {
            _c1DataRow.SetFieldValue(13, value);
        }
    }
 
    public bool IsPopulationNull()
    {
        return _c1DataRow.IsFieldValueNull(13);
    }
    
    public void SetPopulationNull()
    {
        _c1DataRow.SetFieldValueNull(13);
    }
    
    public static string FieldNamePopulation 
    {
        get 
        {
            return ("Population");
        }
    }
    public string Dose 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(14);
        }
        set 
        {
            _c1DataRow.SetFieldValue(14, value);
        }
    }
 
    public bool IsDoseNull()
    {
        return _c1DataRow.IsFieldValueNull(14);
    }
    
    public void SetDoseNull()
    {
        _c1DataRow.SetFieldValueNull(14);
    }
    
    public static string FieldNameDose 
    {
        get 
        {
            return ("Dose");
        }
    }
    public string InclusionCriteria 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(15);
        }
        set 
        {
            _c1DataRow.SetFieldValue(15, value);
        }
    }
 
    public bool IsInclusionCriteriaNull()
    {
        return _c1DataRow.IsFieldValueNull(15);
    }
    
    public void SetInclusionCriteriaNull()
    {
        _c1DataRow.SetFieldValueNull(15);
    }
    
    public static string FieldNameInclusionCriteria 
    {
        get 
        {
            return ("InclusionCriteria");
        }
    }
    public string ExclusionCriteria 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(16);
        }
        set 
        {
            _c1DataRow.SetFieldValue(16, value);
        }
    }
 
    public bool IsExclusionCriteriaNull()
    {
        return _c1DataRow.IsFieldValueNull(16);
    }
    
    public void SetExclusionCriteriaNull()
    {
        _c1DataRow.SetFieldValueNull(16);
    }
    
    public static string FieldNameExclusionCriteria 
    {
        get 
        {
            return ("ExclusionCriteria");
        }
    }
    public string EfficacyParameters 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(17);
        }
        set 
        {
            _c1DataRow.SetFieldValue(17, value);
        }
    }
 
    public bool IsEfficacyParametersNull()
    {
        return _c1DataRow.IsFieldValueNull(17);
    }
    
    public void SetEfficacyParametersNull()
    {
        _c1DataRow.SetFieldValueNull(17);
    }
    
    public static string FieldNameEfficacyParameters 
    {
        get 
        {
            return ("EfficacyParameters");
        }
    }
    public string SafetyParameters 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(18);
        }
        set 
        {
            _c1DataRow.SetFieldValue(18, value);
        }
    }
 
    public bool IsSafetyParametersNull()
    {
        return _c1DataRow.IsFieldValueNull(18);
    }
    
    public void SetSafetyParametersNull()
    {
        _c1DataRow.SetFieldValueNull(18);
    }
    
    public static string FieldNameSafetyParameters 
    {
        get 
        {
            return ("SafetyParameters");
        }
    }
    /// <summary>
    /// String at ordinal 19, the highest ordinal mapped here.
    /// </summary>
    public string StatisticalMethods 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(19);
        }
        set 
        {
            _c1DataRow.SetFieldValue(19, value);
        }
    }
 
    public bool IsStatisticalMethodsNull()
    {
        return _c1DataRow.IsFieldValueNull(19);
    }
    
    public void SetStatisticalMethodsNull()
    {
        _c1DataRow.SetFieldValueNull(19);
    }
    
    public static string FieldNameStatisticalMethods 
    {
        get 
        {
            return ("StatisticalMethods");
        }
    }
    
    /// <summary>
    /// Child rows come back in the order GetChildRows returns them; each one is wrapped in place,
    /// so with three children typedRows[0..2] wrap rows[0..2].
    /// </summary>
    public StudyQuestionsRow[] GetStudyQuestionsRows()
    {
        // The relation string must match RelationNameStudies___StudyQuestions below.
        C1DataRow[] rows = _c1DataRow.GetChildRows("Studies - StudyQuestions");
        int rowCount = rows.Length;
        // Length is never negative, so the checked conversion to uint always succeeds; with no
        // children the result is an empty array, not null.
        StudyQuestionsRow[] typedRows = new StudyQuestionsRow[checked((uint) rowCount)];
        for (int i = 0; i < rowCount; i++)
        {
            // Uses the internal constructor directly, so unlike Obj there is no table check on the
            // child rows.
            typedRows[i] = new StudyQuestionsRow(rows[i]);
        }
        return typedRows;
    }
    
    /// <summary>
    /// Same literal as in GetStudyQuestionsRows; change both together.
    /// </summary>
    public static string RelationNameStudies___StudyQuestions 
    {
        get 
        {
            return ("Studies - StudyQuestions");
        }
    }
    
    /// <summary>
    /// Same wrapping loop as GetStudyQuestionsRows, over the "Studies - StudyTestGroups" relation.
    /// </summary>
    public StudyTestGroupsRow[] GetStudyTestGroupsRows()
    {
        C1DataRow[] rows = _c1DataRow.GetChildRows("Studies - StudyTestGroups");
        int rowCount = rows.Length;
        StudyTestGroupsRow[] typedRows = new StudyTestGroupsRow[checked((uint) rowCount)];
        for (int i = 0; i < rowCount; i++)
        {
            typedRows[i] = new StudyTestGroupsRow(rows[i]);
        }
        return typedRows;
    }
    
    public static string RelationNameStudies___StudyTestGroups 
    {
        get 
        {
            return ("Studies - StudyTestGroups");
        }
    }
    
    /// <summary>
    /// Wraps each child of the "Studies - TestGroupSubjects" relation in order; an empty array when
    /// there are none.
    /// </summary>
    public TestGroupSubjectsRow[] GetTestGroupSubjectsRows()
    {
        C1DataRow[] rows = _c1DataRow.GetChildRows("Studies - TestGroupSubjects");
        int rowCount = rows.Length;
        TestGroupSubjectsRow[] typedRows = new TestGroupSubjectsRow[checked((uint) rowCount)];
        for (int i = 0; i < rowCount; i++)
        {
            typedRows[i] = new TestGroupSubjectsRow(rows[i]);
        }
        return typedRows;
    }
    
    public static string RelationNameStudies___TestGroupSubjects 
    {
        get 
        {
            return ("Studies - TestGroupSubjects");
        }
    }
    
    /// <summary>
    /// Returns null when GetParentRow finds no parent, so callers must test before use.
    /// </summary>
    public StudyTypesRow GetStudyTypesRow()
    {
        // Walks the "StudyTypes - Studies" relation from the child side, the opposite direction
        // from the three child getters above.
        C1DataRow row = _c1DataRow.GetParentRow("StudyTypes - Studies");
        if (row == null)
        {
            return null;
        }
        return new StudyTypesRow(row);
    }
}

/// <summary>
/// Wraps a StudResult_AnswerInfo row: int key at ordinal 0, string Answer at ordinal 1, plus a
/// lookup of its parent results row.
/// </summary>
public class StudResult_AnswerInfoRow 
{
    private C1DataRow _c1DataRow;
    internal StudResult_AnswerInfoRow(C1DataRow row) 
    {
        _c1DataRow = row;
    }
    
    /// <summary>
    /// Checks against StudResult_AnswerInfo before wrapping.
    /// </summary>
    public static StudResult_AnswerInfoRow Obj(C1.Data.C1DataRow row)
    {
        if (row == null)
        {
            return null;
        }
        if (!row.CheckFullRowsetName("", "StudResult_AnswerInfo"))
        {
            return null;
        }
        return new StudResult_AnswerInfoRow(row);
    }

    
    public C1DataRow Row 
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
            return "StudResult_AnswerInfo";
        }
    }
    
    /// <summary>
    /// Int at ordinal 0, read by unboxing.
    /// </summary>
    public int StudyQuestionResultKey 
    {
        get 
        {
            return (int) _c1DataRow.GetFieldValueNotNull(0);
        }
        set 
        {
            _c1DataRow.SetFieldValue(0, value);
        }
    }
 
    public bool IsStudyQuestionResultKeyNull()
    {
        return _c1DataRow.IsFieldValueNull(0);
    }
    
    public void SetStudyQuestionResultKeyNull()
    {
        _c1DataRow.SetFieldValueNull(0);
    }
    
    public static string FieldNameStudyQuestionResultKey 
    {
        get 
        {
            return ("StudyQuestionResultKey");
        }
    }
    /// <summary>
    /// String at ordinal 1.
    /// </summary>
    public string Answer 
    {
        get 
        {
            return (string) _c1DataRow.GetFieldValueNotNull(1);
        }
        set 
        {
            _c1DataRow.SetFieldValue(1, value);
        }
    }
 
    public bool IsAnswerNull()
    {
        return _c1DataRow.IsFieldValueNull(1);
    }
    
    public void SetAnswerNull()
    {
        _c1DataRow.SetFieldValueNull(1);
    }
    
    public static string FieldNameAnswer 
    {
        get 
        {
            return ("Answer");
        }
    }
    
    /// <summary>
    /// Returns null when there is no parent row; otherwise it wraps the parent through the internal
    /// constructor without a table check.
    /// </summary>
    public StudyQuestionResultsRow GetStudyQuestionResultsRow()
    {
        // The relation literal has to match the relation name the data schema defines, or no
        // parent is found.
        C1DataRow row = _c1DataRow.GetParentRow("StudyQuestionResults - StudResult_AnswerInfo");
        if (row == null)
        {
            return null;
        }
        return new StudyQuestionResultsRow(row);
    }
}
}
