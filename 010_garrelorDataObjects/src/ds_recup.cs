/*
 * Typed wrappers for related recup tables, each keeping one C1DataRow and exposing columns by
 * fixed ordinal. RecupType sits at the top, with child relations to RecupEventTypes and
 * RecupTypeScores. RecupEventScores has two parents, one event type and one type score, so it can
 * be reached from either side; RecupEventTypes also has a parent in RecupEvents. Obj checks the
 * row's rowset name before wrapping, while navigation methods wrap relation results directly.
 * RecupSetup_Scores has no relation methods. Wrappers keep no state beyond the row, so setters
 * write through to it at once.
 */
namespace garrelor.DataObjects
{
    using System;

    /// <summary>
    /// Holds one RecupEventScores row. It has two parent relations, so both GetRecupEventTypesRow
    /// and GetRecupTypeScoresRow are defined here, each following its own relation upward.
    /// </summary>
    public class RecupEventScoresRow
    {
        /// <summary>
        /// The only field. Each accessor reads or writes this row by column ordinal.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        /// <summary>
        /// Internal, so code outside this namespace must use Obj. The relation methods here call
        /// the constructor directly and so skip the rowset-name check.
        /// </summary>
        internal RecupEventScoresRow(C1.Data.C1DataRow row)
        {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Checks the row's full rowset name against RecupEventScores before wrapping. A null row
        /// or a mismatch returns null instead of a wrapper that would read the wrong columns.
        /// </summary>
        public static RecupEventScoresRow Obj(C1.Data.C1DataRow row)
        {
            if (((row == null) || !row.CheckFullRowsetName("", "RecupEventScores")))
            {
                return null;
            }
            return new RecupEventScoresRow(row);
        }

        public C1.Data.C1DataRow Row
        {
            get
            {
                return this._c1DataRow;
            }
        }

        /// <summary>
        /// These wrappers expose TableName rather than TableViewName. Code that builds names for
        /// these tables uses this property.
        /// </summary>
        public static string TableName
        {
            get
            {
                return "RecupEventScores";
            }
        }

        /// <summary>
        /// The getter casts ordinal 0 directly to int. Check IsRecupEventScoreKeyNull first when
        /// the value may be null.
        /// </summary>
        public int RecupEventScoreKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(0));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsRecupEventScoreKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecupEventScoreKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameRecupEventScoreKey
        {
            get
            {
                return "RecupEventScoreKey";
            }
        }

        /// <summary>
        /// Ordinals 1 and 2 hold the two key fields named after the parent tables. They are plain
        /// field accessors, and the parent rows are reached through the two Get methods below
        /// instead.
        /// </summary>
        public int RecupEventTypeKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(1));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsRecupEventTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecupEventTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameRecupEventTypeKey
        {
            get
            {
                return "RecupEventTypeKey";
            }
        }

        public int RecupTypeScoreKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(2));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsRecupTypeScoreKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetRecupTypeScoreKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameRecupTypeScoreKey
        {
            get
            {
                return "RecupTypeScoreKey";
            }
        }

        /// <summary>
        /// Here Notes is at ordinal 3 and RecupEventKey at ordinal 4. In RecupEventTypesRow the
        /// same two fields sit at 3 and 2, so ordinals cannot be copied between wrappers.
        /// </summary>
        public string Notes
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(3));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }

        /// <summary>
        /// Read with a direct int cast like the other keys. Setting it stores the value in the row
        /// and does not consult any relation.
        /// </summary>
        public int RecupEventKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(4));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsRecupEventKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetRecupEventKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameRecupEventKey
        {
            get
            {
                return "RecupEventKey";
            }
        }

        /// <summary>
        /// Follows the relation from event types down to scores in reverse. Returns null when the
        /// row has no parent under that relation.
        /// </summary>
        public RecupEventTypesRow GetRecupEventTypesRow()
        {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("RecupEventTypes - RecupEventScores");
            if ((row == null))
            {
                return null;
            }
            return new RecupEventTypesRow(row);
        }

        /// <summary>
        /// Independent of GetRecupEventTypesRow, so one parent can be null while the other is
        /// present. Test each result on its own.
        /// </summary>
        public RecupTypeScoresRow GetRecupTypeScoresRow()
        {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("RecupTypeScores - RecupEventScores");
            if ((row == null))
            {
                return null;
            }
            return new RecupTypeScoresRow(row);
        }
    }

    /// <summary>
    /// Holds one RecupEventTypes row in the middle of the hierarchy. It has parents in RecupType
    /// and RecupEvents and children in three relations.
    /// </summary>
    public class RecupEventTypesRow
    {
        /// <summary>
        /// The wrapped row, shared with any other wrapper built over it.
        /// </summary>
        private C1.Data.C1DataRow _c1DataRow;

        internal RecupEventTypesRow(C1.Data.C1DataRow row)
        {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Guard against null rows and rows from other tables before wrapping.
        /// </summary>
        public static RecupEventTypesRow Obj(C1.Data.C1DataRow row)
        {
            if (((row == null) || !row.CheckFullRowsetName("", "RecupEventTypes")))
            {
                return null;
            }
            return new RecupEventTypesRow(row);
        }

        public C1.Data.C1DataRow Row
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
                return "RecupEventTypes";
            }
        }

        /// <summary>
        /// Ordinal 0 is this table's own key, and the getter casts it to int.
        /// </summary>
        public int RecupEventTypeKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(0));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsRecupEventTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecupEventTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameRecupEventTypeKey
        {
            get
            {
                return "RecupEventTypeKey";
            }
        }

        /// <summary>
        /// RecupTypeKey is at ordinal 1 here but at ordinal 0 in RecupTypeRow. Each wrapper uses
        /// its own table's column order.
        /// </summary>
        public int RecupTypeKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(1));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsRecupTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecupTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameRecupTypeKey
        {
            get
            {
                return "RecupTypeKey";
            }
        }

        /// <summary>
        /// RecupEventKey is at ordinal 2 in this table and at ordinal 4 in RecupEventScoresRow.
        /// </summary>
        public int RecupEventKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(2));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsRecupEventKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetRecupEventKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameRecupEventKey
        {
            get
            {
                return "RecupEventKey";
            }
        }

        /// <summary>
        /// String cast on ordinal 3. Use IsNotesNull to tell a null column from a stored value.
        /// </summary>
        public string Notes
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(3));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsNotesNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetNotesNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameNotes
        {
            get
            {
                return "Notes";
            }
        }

        /// <summary>
        /// Wraps the parent found through the relation from RecupEvents. Returns null when no such
        /// parent exists, so callers check before use.
        /// </summary>
        public RecupEventsRow GetRecupEventsRow()
        {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("RecupEvents - RecupEventTypes");
            if ((row == null))
            {
                return null;
            }
            return new RecupEventsRow(row);
        }

        /// <summary>
        /// Child arrays follow one pattern: the result has exactly as many wrappers as GetChildRows
        /// returns, in the same order. Zero children give an empty array.
        /// </summary>
        public RecupEvent_ScoreRow[] GetRecupEvent_ScoreRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("RecupEventTypes - RecupEvent_Score");
            int length = rows.Length;
            RecupEvent_ScoreRow[] r = new RecupEvent_ScoreRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new RecupEvent_ScoreRow(rows[i]);
            }
            return r;
        }

        public static string RelationNameRecupEventTypes___RecupEvent_Score
        {
            get
            {
                return "RecupEventTypes - RecupEvent_Score";
            }
        }

        /// <summary>
        /// Each child row here is wrapped as RecupEvent_TypeInfoRow through the internal
        /// constructor, with no rowset-name check.
        /// </summary>
        public RecupEvent_TypeInfoRow[] GetRecupEvent_TypeInfoRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("RecupEventTypes - RecupEvent_TypeInfo");
            int length = rows.Length;
            RecupEvent_TypeInfoRow[] r = new RecupEvent_TypeInfoRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new RecupEvent_TypeInfoRow(rows[i]);
            }
            return r;
        }

        public static string RelationNameRecupEventTypes___RecupEvent_TypeInfo
        {
            get
            {
                return "RecupEventTypes - RecupEvent_TypeInfo";
            }
        }

        /// <summary>
        /// Returns the scores under this event type. Each one leads back here through
        /// RecupEventScoresRow.GetRecupEventTypesRow.
        /// </summary>
        public RecupEventScoresRow[] GetRecupEventScoresRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("RecupEventTypes - RecupEventScores");
            int length = rows.Length;
            RecupEventScoresRow[] r = new RecupEventScoresRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new RecupEventScoresRow(rows[i]);
            }
            return r;
        }

        public static string RelationNameRecupEventTypes___RecupEventScores
        {
            get
            {
                return "RecupEventTypes - RecupEventScores";
            }
        }

        /// <summary>
        /// Moves up to the owning RecupType row. Returns null when the relation gives no parent.
        /// </summary>
        public RecupTypeRow GetRecupTypeRow()
        {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("RecupType - RecupEventTypes");
            if ((row == null))
            {
                return null;
            }
            return new RecupTypeRow(row);
        }
    }

    /// <summary>
    /// Holds a two-column row: ScoreKey at ordinal 0 and ScoreDesc at 1. It has no relation
    /// methods, so any navigation from it must go through the untyped Row.
    /// </summary>
    public class RecupSetup_ScoresRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal RecupSetup_ScoresRow(C1.Data.C1DataRow row)
        {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Same guard pattern, checked against the RecupSetup_Scores table name.
        /// </summary>
        public static RecupSetup_ScoresRow Obj(C1.Data.C1DataRow row)
        {
            if (((row == null) || !row.CheckFullRowsetName("", "RecupSetup_Scores")))
            {
                return null;
            }
            return new RecupSetup_ScoresRow(row);
        }

        public C1.Data.C1DataRow Row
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
                return "RecupSetup_Scores";
            }
        }

        /// <summary>
        /// The int cast on ordinal 0 needs a non-null int value. Check IsScoreKeyNull first.
        /// </summary>
        public int ScoreKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(0));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsScoreKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetScoreKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameScoreKey
        {
            get
            {
                return "ScoreKey";
            }
        }

        /// <summary>
        /// String column at ordinal 1, set and cleared like the other string columns.
        /// </summary>
        public string ScoreDesc
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(1));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsScoreDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetScoreDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameScoreDesc
        {
            get
            {
                return "ScoreDesc";
            }
        }
    }

    /// <summary>
    /// Holds one RecupType row, the top of this hierarchy. It has no parent method and two child
    /// relations, one to event types and one to type scores.
    /// </summary>
    public class RecupTypeRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal RecupTypeRow(C1.Data.C1DataRow row)
        {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Checks the row against RecupType before wrapping and returns null otherwise.
        /// </summary>
        public static RecupTypeRow Obj(C1.Data.C1DataRow row)
        {
            if (((row == null) || !row.CheckFullRowsetName("", "RecupType")))
            {
                return null;
            }
            return new RecupTypeRow(row);
        }

        public C1.Data.C1DataRow Row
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
                return "RecupType";
            }
        }

        /// <summary>
        /// Ordinal 0 here, while the RecupTypeKey fields of RecupEventTypesRow and
        /// RecupTypeScoresRow sit at ordinal 1.
        /// </summary>
        public int RecupTypeKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(0));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsRecupTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecupTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameRecupTypeKey
        {
            get
            {
                return "RecupTypeKey";
            }
        }

        public string RecupTypeDesc
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(1));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsRecupTypeDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecupTypeDescNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameRecupTypeDesc
        {
            get
            {
                return "RecupTypeDesc";
            }
        }

        /// <summary>
        /// The bool is unboxed directly from ordinal 2, so the stored value must be a boxed bool.
        /// </summary>
        public bool ActiveFlag
        {
            get
            {
                return ((bool)this._c1DataRow.GetFieldValueNotNull(2));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetActiveFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        /// <summary>
        /// Lists the event types under this type. Each returned wrapper leads back here through
        /// RecupEventTypesRow.GetRecupTypeRow.
        /// </summary>
        public RecupEventTypesRow[] GetRecupEventTypesRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("RecupType - RecupEventTypes");
            int length = rows.Length;
            RecupEventTypesRow[] r = new RecupEventTypesRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new RecupEventTypesRow(rows[i]);
            }
            return r;
        }

        public static string RelationNameRecupType___RecupEventTypes
        {
            get
            {
                return "RecupType - RecupEventTypes";
            }
        }

        /// <summary>
        /// Lists the type scores under this type. Each one leads back here through
        /// RecupTypeScoresRow.GetRecupTypeRow.
        /// </summary>
        public RecupTypeScoresRow[] GetRecupTypeScoresRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("RecupType - RecupTypeScores");
            int length = rows.Length;
            RecupTypeScoresRow[] r = new RecupTypeScoresRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new RecupTypeScoresRow(rows[i]);
            }
            return r;
        }

        /// <summary>
        /// Matches the literal used in GetRecupTypeScoresRows and in
        /// RecupTypeScoresRow.GetRecupTypeRow. All three must change together.
        /// </summary>
        public static string RelationNameRecupType___RecupTypeScores
        {
            get
            {
                return "RecupType - RecupTypeScores";
            }
        }
    }

    /// <summary>
    /// Holds one RecupTypeScores row. It sits under RecupType and above RecupEventScores, one of
    /// the two parents of each event score.
    /// </summary>
    public class RecupTypeScoresRow
    {
        private C1.Data.C1DataRow _c1DataRow;

        internal RecupTypeScoresRow(C1.Data.C1DataRow row)
        {
            this._c1DataRow = row;
        }

        /// <summary>
        /// Returns null for null rows or rows outside RecupTypeScores.
        /// </summary>
        public static RecupTypeScoresRow Obj(C1.Data.C1DataRow row)
        {
            if (((row == null) || !row.CheckFullRowsetName("", "RecupTypeScores")))
            {
                return null;
            }
            return new RecupTypeScoresRow(row);
        }

        public C1.Data.C1DataRow Row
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
                return "RecupTypeScores";
            }
        }

        public int RecupTypeScoreKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(0));
            }
            set
            {
                this._c1DataRow.SetFieldValue(0, value);
            }
        }

        public bool IsRecupTypeScoreKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(0);
        }

        public void SetRecupTypeScoreKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(0);
        }

        public static string FieldNameRecupTypeScoreKey
        {
            get
            {
                return "RecupTypeScoreKey";
            }
        }

        public int RecupTypeKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(1));
            }
            set
            {
                this._c1DataRow.SetFieldValue(1, value);
            }
        }

        public bool IsRecupTypeKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(1);
        }

        public void SetRecupTypeKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(1);
        }

        public static string FieldNameRecupTypeKey
        {
            get
            {
                return "RecupTypeKey";
            }
        }

        /// <summary>
        /// ScoreKey is at ordinal 2 here and at ordinal 0 in RecupSetup_ScoresRow. No navigation
        /// method links the two tables in this code.
        /// </summary>
        public int ScoreKey
        {
            get
            {
                return ((int)this._c1DataRow.GetFieldValueNotNull(2));
            }
            set
            {
                this._c1DataRow.SetFieldValue(2, value);
            }
        }

        public bool IsScoreKeyNull()
        {
            return this._c1DataRow.IsFieldValueNull(2);
        }

        public void SetScoreKeyNull()
        {
            this._c1DataRow.SetFieldValueNull(2);
        }

        public static string FieldNameScoreKey
        {
            get
            {
                return "ScoreKey";
            }
        }

        /// <summary>
        /// ActiveFlag is at ordinal 3 here, while RecupTypeRow keeps its own ActiveFlag at ordinal
        /// 2.
        /// </summary>
        public bool ActiveFlag
        {
            get
            {
                return ((bool)this._c1DataRow.GetFieldValueNotNull(3));
            }
            set
            {
                this._c1DataRow.SetFieldValue(3, value);
            }
        }

        public bool IsActiveFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(3);
        }

        public void SetActiveFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(3);
        }

        public static string FieldNameActiveFlag
        {
            get
            {
                return "ActiveFlag";
            }
        }

        public string RecupTypeScoreDesc
        {
            get
            {
                return ((string)this._c1DataRow.GetFieldValueNotNull(4));
            }
            set
            {
                this._c1DataRow.SetFieldValue(4, value);
            }
        }

        public bool IsRecupTypeScoreDescNull()
        {
            return this._c1DataRow.IsFieldValueNull(4);
        }

        public void SetRecupTypeScoreDescNull()
        {
            this._c1DataRow.SetFieldValueNull(4);
        }

        public static string FieldNameRecupTypeScoreDesc
        {
            get
            {
                return "RecupTypeScoreDesc";
            }
        }

        /// <summary>
        /// A second bool flag at ordinal 5, read with a direct unboxing cast.
        /// </summary>
        public bool DefaultFlag
        {
            get
            {
                return ((bool)this._c1DataRow.GetFieldValueNotNull(5));
            }
            set
            {
                this._c1DataRow.SetFieldValue(5, value);
            }
        }

        public bool IsDefaultFlagNull()
        {
            return this._c1DataRow.IsFieldValueNull(5);
        }

        public void SetDefaultFlagNull()
        {
            this._c1DataRow.SetFieldValueNull(5);
        }

        public static string FieldNameDefaultFlag
        {
            get
            {
                return "DefaultFlag";
            }
        }

        /// <summary>
        /// Follows the relation that RecupTypeRow.GetRecupTypeScoresRows walks downward. Returns
        /// null without a parent.
        /// </summary>
        public RecupTypeRow GetRecupTypeRow()
        {
            C1.Data.C1DataRow row = this._c1DataRow.GetParentRow("RecupType - RecupTypeScores");
            if ((row == null))
            {
                return null;
            }
            return new RecupTypeRow(row);
        }

        /// <summary>
        /// Builds wrappers for the event scores under this type score, one per child row in the
        /// same order. No children give an empty array.
        /// </summary>
        public RecupEventScoresRow[] GetRecupEventScoresRows()
        {
            C1.Data.C1DataRow[] rows = this._c1DataRow.GetChildRows("RecupTypeScores - RecupEventScores");
            int length = rows.Length;
            RecupEventScoresRow[] r = new RecupEventScoresRow[System.Convert.ToUInt32(length)];
            for (int i = 0; (i < length); i = (i + 1))
            {
                r[i] = new RecupEventScoresRow(rows[i]);
            }
            return r;
        }

        /// <summary>
        /// Same string as the literal in GetRecupEventScoresRows and in
        /// RecupEventScoresRow.GetRecupTypeScoresRow.
        /// </summary>
        public static string RelationNameRecupTypeScores___RecupEventScores
        {
            get
            {
                return "RecupTypeScores - RecupEventScores";
            }
        }
    }
}
