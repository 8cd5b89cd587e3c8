/*
 * Wraps raw C1.Data rows of the "ds_recup_events" dataset in typed classes, one per table or view,
 * so callers read and write columns as properties instead of by position. Each class holds one
 * C1DataRow and maps every property to a fixed column ordinal, pairing it with an Is...Null test,
 * a Set...Null writer and a static field-name string. Obj is the checked way in from a raw row,
 * while the internal constructor skips that check and is used on rows that come back from relation
 * lookups. RecupEventTypesRow sits in the middle: it reaches a parent RecupEventsRow and three
 * child tables, and RecupEventScoresRow, RecupEvent_ScoreRow and RecupEvent_TypeInfoRow walk back
 * to it through the same relation names.
 */
namespace garrelor.DataObjects.ds_recup_events
{

using System;
using C1.Data;


/// <summary>
/// Typed view of one RecupEventTypes row, which carries type, event and notes columns and is the
/// parent side of three named relations.
/// </summary>
public class RecupEventTypesRow {
    /// <summary>
    /// The wrapped row; no column values are cached in this object, so every property get or set
    /// goes straight to this row.
    /// </summary>
    private C1.Data.C1DataRow _c1DataRow;

    /// <summary>
    /// Internal so outside code goes through Obj; it takes the row as given, checking neither null
    /// nor rowset, so the relation helpers below use it only on rows the lookup itself returned.
    /// </summary>
    internal RecupEventTypesRow(C1.Data.C1DataRow a) {
      _c1DataRow = a;
    }
  
      /// <summary>
      /// Returns null both for a null row and for a row from another rowset; for example, passing a
      /// row from "RecupEventScores" yields null rather than a mismatched wrapper, so callers must
      /// test the result.
      /// </summary>
      public static RecupEventTypesRow Obj(C1.Data.C1DataRow a) {
      // Both the dataset name and the table name must match; the null test comes first so
      // CheckFullRowsetName is never called on a null reference.
      if (a == null || !a.CheckFullRowsetName("ds_recup_events", "RecupEventTypes"))
        return null;
  
      return new RecupEventTypesRow(a);
    }

      /// <summary>
      /// Exposes the underlying row for code that needs the raw C1.Data API, such as handing it to
      /// another class's Obj.
      /// </summary>
      public C1.Data.C1DataRow Row {
      get { return _c1DataRow; }
    }

    /// <summary>
    /// Static names let callers refer to the rowset without hard-coding text; the value must equal
    /// the name Obj checks, or lookups built from it will miss.
    /// </summary>
    public static string TableViewName {
      get { return "RecupEventTypes"; }
    }
  


          /// <summary>
          /// Column 0. Properties are bound by ordinal, not by name, so the column order of the
          /// RecupEventTypes schema must stay as this class assumes; reordering would silently map
          /// a property onto another column.
          /// </summary>
          public int RecupEventTypeKey {
        get {
          // The returned object is unboxed straight to int, so the column must hold a boxed int; a
          // stored long or decimal would throw InvalidCastException.
          return (int)(this._c1DataRow.GetFieldValueNotNull(0));
        }
        set {
          this._c1DataRow.SetFieldValue(0, value);
        }
      }

      /// <summary>
      /// Test this before reading RecupEventTypeKey when the column may be empty, since the getter
      /// has no null branch of its own.
      /// </summary>
      public bool IsRecupEventTypeKeyNull() {
        return this._c1DataRow.IsFieldValueNull(0);
      }

      /// <summary>
      /// An int setter cannot carry null, so this is the only way to clear the column; null and 0
      /// are different states here.
      /// </summary>
      public void SetRecupEventTypeKeyNull() {
        this._c1DataRow.SetFieldValueNull(0);
      }

      /// <summary>
      /// Names the column that sits at ordinal 0; if the schema column is renamed, this string and
      /// the ordinal mapping must change together.
      /// </summary>
      public static string FieldNameRecupEventTypeKey {
        get { return "RecupEventTypeKey"; }
      }
    
  
  


          public int RecupTypeKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(1));
        }
        set {
          this._c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsRecupTypeKeyNull() {
        return this._c1DataRow.IsFieldValueNull(1);
      }

      public void SetRecupTypeKeyNull() {
        this._c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameRecupTypeKey {
        get { return "RecupTypeKey"; }
      }
    
  
  


          public int RecupEventKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(2));
        }
        set {
          this._c1DataRow.SetFieldValue(2, value);
        }
      }

      public bool IsRecupEventKeyNull() {
        return this._c1DataRow.IsFieldValueNull(2);
      }

      public void SetRecupEventKeyNull() {
        this._c1DataRow.SetFieldValueNull(2);
      }

      public static string FieldNameRecupEventKey {
        get { return "RecupEventKey"; }
      }
    
  
  


          /// <summary>
          /// String column at ordinal 3; the cast is a reference conversion, so it throws only if a
          /// non-string value is stored.
          /// </summary>
          public string Notes {
        get {
          return (string)(this._c1DataRow.GetFieldValueNotNull(3));
        }
        set {
          this._c1DataRow.SetFieldValue(3, value);
        }
      }

      public bool IsNotesNull() {
        return this._c1DataRow.IsFieldValueNull(3);
      }

      public void SetNotesNull() {
        this._c1DataRow.SetFieldValueNull(3);
      }

      public static string FieldNameNotes {
        get { return "Notes"; }
      }
    
      /// <summary>
      /// Follows the relation up to the owning RecupEvents row; returns null when the lookup finds
      /// no parent rather than wrapping nothing.
      /// </summary>
      public RecupEventsRow GetRecupEventsRow() {
      // The relation is found by its name string, which must equal the relation defined in the
      // dataset exactly, spaces and hyphen included.
      C1.Data.C1DataRow row = _c1DataRow.GetParentRow("RecupEvents - RecupEventTypes");
      return row == null ? null : new RecupEventsRow(row);
    }

      /// <summary>
      /// Wraps each child row in the order GetChildRows returns them; for example, three score rows
      /// give an array of three wrappers, and with no children the loop does not run and an empty
      /// array comes back.
      /// </summary>
      public RecupEventScoresRow[] GetRecupEventScoresRows() {
      C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("RecupEventTypes - RecupEventScores");
      int count = rows.Length;
      // A new array on each call, so callers can keep or reorder it without touching the dataset;
      // the wrappers inside still write through to the rows.
      RecupEventScoresRow[] retArray = new RecupEventScoresRow[count];
      for (int i = 0; i < count; i++) {
        retArray[i] = new RecupEventScoresRow(rows[i]);
      }
      return retArray;
    }
      /// <summary>
      /// Same text as used in GetRecupEventScoresRows and in
      /// RecupEventScoresRow.GetRecupEventTypesRow; changing one copy without the others breaks
      /// navigation in one direction.
      /// </summary>
      public static string RelationNameRecupEventTypes___RecupEventScores {
        get { return "RecupEventTypes - RecupEventScores";
        }
      }
        /// <summary>
        /// Same pattern as GetRecupEventScoresRows, over the RecupEvent_Score relation.
        /// </summary>
        public RecupEvent_ScoreRow[] GetRecupEvent_ScoreRows() {
      C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("RecupEventTypes - RecupEvent_Score");
      int count = rows.Length;
      RecupEvent_ScoreRow[] retArray = new RecupEvent_ScoreRow[count];
      for (int i = 0; i < count; i++) {
        retArray[i] = new RecupEvent_ScoreRow(rows[i]);
      }
      return retArray;
    }
      /// <summary>
      /// Matches the string in GetRecupEvent_ScoreRows and in
      /// RecupEvent_ScoreRow.GetRecupEventTypesRow.
      /// </summary>
      public static string RelationNameRecupEventTypes___RecupEvent_Score {
        get { return "RecupEventTypes - RecupEvent_Score";
        }
      }
        /// <summary>
        /// Same pattern again, returning wrappers for the RecupEvent_TypeInfo children.
        /// </summary>
        public RecupEvent_TypeInfoRow[] GetRecupEvent_TypeInfoRows() {
      C1.Data.C1DataRow[] rows = _c1DataRow.GetChildRows("RecupEventTypes - RecupEvent_TypeInfo");
      int count = rows.Length;
      RecupEvent_TypeInfoRow[] retArray = new RecupEvent_TypeInfoRow[count];
      for (int i = 0; i < count; i++) {
        retArray[i] = new RecupEvent_TypeInfoRow(rows[i]);
      }
      return retArray;
    }
      /// <summary>
      /// Matches the string in GetRecupEvent_TypeInfoRows and in
      /// RecupEvent_TypeInfoRow.GetRecupEventTypesRow.
      /// </summary>
      public static string RelationNameRecupEventTypes___RecupEvent_TypeInfo {
        get { return "RecupEventTypes - RecupEvent_TypeInfo";
        }
      }
  
}



  /// <summary>
  /// Typed view of a RecupEventScores row, the child side of the "RecupEventTypes -
  /// RecupEventScores" relation.
  /// </summary>
  public class RecupEventScoresRow {
    private C1.Data.C1DataRow _c1DataRow;

    internal RecupEventScoresRow(C1.Data.C1DataRow a) {
      _c1DataRow = a;
    }
  
      /// <summary>
      /// Same checks as RecupEventTypesRow.Obj, with "RecupEventScores" as the expected table.
      /// </summary>
      public static RecupEventScoresRow Obj(C1.Data.C1DataRow a) {
      if (a == null || !a.CheckFullRowsetName("ds_recup_events", "RecupEventScores"))
        return null;
  
      return new RecupEventScoresRow(a);
    }

      public C1.Data.C1DataRow Row {
      get { return _c1DataRow; }
    }

    public static string TableViewName {
      get { return "RecupEventScores"; }
    }
  


          public int RecupEventScoreKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(0));
        }
        set {
          this._c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsRecupEventScoreKeyNull() {
        return this._c1DataRow.IsFieldValueNull(0);
      }

      public void SetRecupEventScoreKeyNull() {
        this._c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameRecupEventScoreKey {
        get { return "RecupEventScoreKey"; }
      }
    
  
  


          /// <summary>
          /// Ordinal 1 here, not 0 as in RecupEventTypesRow: each class has its own ordinal map, so
          /// a shared property name does not mean a shared position.
          /// </summary>
          public int RecupEventTypeKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(1));
        }
        set {
          this._c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsRecupEventTypeKeyNull() {
        return this._c1DataRow.IsFieldValueNull(1);
      }

      public void SetRecupEventTypeKeyNull() {
        this._c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameRecupEventTypeKey {
        get { return "RecupEventTypeKey"; }
      }
    
  
  


          public int RecupTypeScoreKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(2));
        }
        set {
          this._c1DataRow.SetFieldValue(2, value);
        }
      }

      public bool IsRecupTypeScoreKeyNull() {
        return this._c1DataRow.IsFieldValueNull(2);
      }

      public void SetRecupTypeScoreKeyNull() {
        this._c1DataRow.SetFieldValueNull(2);
      }

      public static string FieldNameRecupTypeScoreKey {
        get { return "RecupTypeScoreKey"; }
      }
    
  
  


          public string Notes {
        get {
          return (string)(this._c1DataRow.GetFieldValueNotNull(3));
        }
        set {
          this._c1DataRow.SetFieldValue(3, value);
        }
      }

      public bool IsNotesNull() {
        return this._c1DataRow.IsFieldValueNull(3);
      }

      public void SetNotesNull() {
        this._c1DataRow.SetFieldValueNull(3);
      }

      public static string FieldNameNotes {
        get { return "Notes"; }
      }
    
  
  


          /// <summary>
          /// RecupEventKey comes last, at ordinal 4 after Notes, so ordinals follow the schema's
          /// column order rather than any grouping by meaning.
          /// </summary>
          public int RecupEventKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(4));
        }
        set {
          this._c1DataRow.SetFieldValue(4, value);
        }
      }

      public bool IsRecupEventKeyNull() {
        return this._c1DataRow.IsFieldValueNull(4);
      }

      public void SetRecupEventKeyNull() {
        this._c1DataRow.SetFieldValueNull(4);
      }

      public static string FieldNameRecupEventKey {
        get { return "RecupEventKey"; }
      }
    
      /// <summary>
      /// Walks the relation back to the owning type row and returns null if no parent is found.
      /// </summary>
      public RecupEventTypesRow GetRecupEventTypesRow() {
      C1.Data.C1DataRow row = _c1DataRow.GetParentRow("RecupEventTypes - RecupEventScores");
      return row == null ? null : new RecupEventTypesRow(row);
    }
  
}



  /// <summary>
  /// Typed view of RecupEvent_Score, a child of RecupEventTypes whose third column is a text
  /// description rather than notes.
  /// </summary>
  public class RecupEvent_ScoreRow {
    private C1.Data.C1DataRow _c1DataRow;

    internal RecupEvent_ScoreRow(C1.Data.C1DataRow a) {
      _c1DataRow = a;
    }
  
      /// <summary>
      /// Expects "RecupEvent_Score"; a row from "RecupEventScores" differs in name and returns null
      /// here.
      /// </summary>
      public static RecupEvent_ScoreRow Obj(C1.Data.C1DataRow a) {
      if (a == null || !a.CheckFullRowsetName("ds_recup_events", "RecupEvent_Score"))
        return null;
  
      return new RecupEvent_ScoreRow(a);
    }

      public C1.Data.C1DataRow Row {
      get { return _c1DataRow; }
    }

    public static string TableViewName {
      get { return "RecupEvent_Score"; }
    }
  


          public int RecupEventTypeKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(0));
        }
        set {
          this._c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsRecupEventTypeKeyNull() {
        return this._c1DataRow.IsFieldValueNull(0);
      }

      public void SetRecupEventTypeKeyNull() {
        this._c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameRecupEventTypeKey {
        get { return "RecupEventTypeKey"; }
      }
    
  
  


          /// <summary>
          /// Ordinal 1 here versus 2 for the same property name in RecupEventScoresRow.
          /// </summary>
          public int RecupTypeScoreKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(1));
        }
        set {
          this._c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsRecupTypeScoreKeyNull() {
        return this._c1DataRow.IsFieldValueNull(1);
      }

      public void SetRecupTypeScoreKeyNull() {
        this._c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameRecupTypeScoreKey {
        get { return "RecupTypeScoreKey"; }
      }
    
  
  


          /// <summary>
          /// String cast, so only a non-string stored value throws.
          /// </summary>
          public string RecupTypeScoreDesc {
        get {
          return (string)(this._c1DataRow.GetFieldValueNotNull(2));
        }
        set {
          this._c1DataRow.SetFieldValue(2, value);
        }
      }

      public bool IsRecupTypeScoreDescNull() {
        return this._c1DataRow.IsFieldValueNull(2);
      }

      public void SetRecupTypeScoreDescNull() {
        this._c1DataRow.SetFieldValueNull(2);
      }

      public static string FieldNameRecupTypeScoreDesc {
        get { return "RecupTypeScoreDesc"; }
      }
    
      /// <summary>
      /// Mirror of RecupEventTypesRow.GetRecupEvent_ScoreRows, using the same relation name.
      /// </summary>
      public RecupEventTypesRow GetRecupEventTypesRow() {
      C1.Data.C1DataRow row = _c1DataRow.GetParentRow("RecupEventTypes - RecupEvent_Score");
      return row == null ? null : new RecupEventTypesRow(row);
    }
  
}



  /// <summary>
  /// Typed view of RecupEvent_Types, a key and description pair with no relation helpers, so its
  /// rows are reached only through Obj.
  /// </summary>
  public class RecupEvent_TypesRow {
    private C1.Data.C1DataRow _c1DataRow;

    internal RecupEvent_TypesRow(C1.Data.C1DataRow a) {
      _c1DataRow = a;
    }
  
      /// <summary>
      /// Expects "RecupEvent_Types", which differs from "RecupEventTypes" only by the underscore; a
      /// row from that other table returns null.
      /// </summary>
      public static RecupEvent_TypesRow Obj(C1.Data.C1DataRow a) {
      if (a == null || !a.CheckFullRowsetName("ds_recup_events", "RecupEvent_Types"))
        return null;
  
      return new RecupEvent_TypesRow(a);
    }

      public C1.Data.C1DataRow Row {
      get { return _c1DataRow; }
    }

    public static string TableViewName {
      get { return "RecupEvent_Types"; }
    }
  


          /// <summary>
          /// Ordinal 0 here, while RecupEventTypesRow keeps a property of this name at ordinal 1.
          /// </summary>
          public int RecupTypeKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(0));
        }
        set {
          this._c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsRecupTypeKeyNull() {
        return this._c1DataRow.IsFieldValueNull(0);
      }

      public void SetRecupTypeKeyNull() {
        this._c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameRecupTypeKey {
        get { return "RecupTypeKey"; }
      }
    
  
  


          /// <summary>
          /// String column at ordinal 1, with the same reference cast as the other text columns.
          /// </summary>
          public string RecupTypeDesc {
        get {
          return (string)(this._c1DataRow.GetFieldValueNotNull(1));
        }
        set {
          this._c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsRecupTypeDescNull() {
        return this._c1DataRow.IsFieldValueNull(1);
      }

      public void SetRecupTypeDescNull() {
        this._c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameRecupTypeDesc {
        get { return "RecupTypeDesc"; }
      }
    
  
}



  /// <summary>
  /// Typed view of Recupevent_status, a key and description pair; the lower-case "e" is part of the
  /// rowset name Obj checks, so it must stay as written.
  /// </summary>
  public class Recupevent_statusRow {
    private C1.Data.C1DataRow _c1DataRow;

    internal Recupevent_statusRow(C1.Data.C1DataRow a) {
      _c1DataRow = a;
    }
  
      /// <summary>
      /// Only rows whose rowset is exactly "Recupevent_status" pass; other spellings return null.
      /// </summary>
      public static Recupevent_statusRow Obj(C1.Data.C1DataRow a) {
      if (a == null || !a.CheckFullRowsetName("ds_recup_events", "Recupevent_status"))
        return null;
  
      return new Recupevent_statusRow(a);
    }

      public C1.Data.C1DataRow Row {
      get { return _c1DataRow; }
    }

    public static string TableViewName {
      get { return "Recupevent_status"; }
    }
  


          /// <summary>
          /// The property and its field-name string both use EvenStatusKey, so the schema column is
          /// expected under that exact spelling.
          /// </summary>
          public int EvenStatusKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(0));
        }
        set {
          this._c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsEvenStatusKeyNull() {
        return this._c1DataRow.IsFieldValueNull(0);
      }

      public void SetEvenStatusKeyNull() {
        this._c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameEvenStatusKey {
        get { return "EvenStatusKey"; }
      }
    
  
  


          /// <summary>
          /// Text column at ordinal 1; the spelling here differs from the key column's.
          /// </summary>
          public string EventStatusDesc {
        get {
          return (string)(this._c1DataRow.GetFieldValueNotNull(1));
        }
        set {
          this._c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsEventStatusDescNull() {
        return this._c1DataRow.IsFieldValueNull(1);
      }

      public void SetEventStatusDescNull() {
        this._c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameEventStatusDesc {
        get { return "EventStatusDesc"; }
      }
    
  
}



  /// <summary>
  /// Typed view of RecupEvent_TypeInfo, which pairs a type key with a description and is a child of
  /// RecupEventTypes.
  /// </summary>
  public class RecupEvent_TypeInfoRow {
    private C1.Data.C1DataRow _c1DataRow;

    internal RecupEvent_TypeInfoRow(C1.Data.C1DataRow a) {
      _c1DataRow = a;
    }
  
      /// <summary>
      /// Expects "RecupEvent_TypeInfo"; a null row or a row from any other table returns null.
      /// </summary>
      public static RecupEvent_TypeInfoRow Obj(C1.Data.C1DataRow a) {
      if (a == null || !a.CheckFullRowsetName("ds_recup_events", "RecupEvent_TypeInfo"))
        return null;
  
      return new RecupEvent_TypeInfoRow(a);
    }

      public C1.Data.C1DataRow Row {
      get { return _c1DataRow; }
    }

    public static string TableViewName {
      get { return "RecupEvent_TypeInfo"; }
    }
  


          /// <summary>
          /// Ordinal 0, the column the parent relation is expected to join on.
          /// </summary>
          public int RecupEventTypeKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(0));
        }
        set {
          this._c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsRecupEventTypeKeyNull() {
        return this._c1DataRow.IsFieldValueNull(0);
      }

      public void SetRecupEventTypeKeyNull() {
        this._c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameRecupEventTypeKey {
        get { return "RecupEventTypeKey"; }
      }
    
  
  


          /// <summary>
          /// String column at ordinal 1, with the same reference cast as the other text columns.
          /// </summary>
          public string RecupTypeDesc {
        get {
          return (string)(this._c1DataRow.GetFieldValueNotNull(1));
        }
        set {
          this._c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsRecupTypeDescNull() {
        return this._c1DataRow.IsFieldValueNull(1);
      }

      public void SetRecupTypeDescNull() {
        this._c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameRecupTypeDesc {
        get { return "RecupTypeDesc"; }
      }
    
      /// <summary>
      /// Mirror of RecupEventTypesRow.GetRecupEvent_TypeInfoRows; returns null if no parent row is
      /// found.
      /// </summary>
      public RecupEventTypesRow GetRecupEventTypesRow() {
      C1.Data.C1DataRow row = _c1DataRow.GetParentRow("RecupEventTypes - RecupEvent_TypeInfo");
      return row == null ? null : new RecupEventTypesRow(row);
    }
  
}



  /// <summary>
  /// Typed view of RecupEvent_graph, holding an event key, athlete name, event date and average
  /// score, with no relation helpers.
  /// </summary>
  public class RecupEvent_graphRow {
    private C1.Data.C1DataRow _c1DataRow;

    internal RecupEvent_graphRow(C1.Data.C1DataRow a) {
      _c1DataRow = a;
    }
  
      /// <summary>
      /// Expects "RecupEvent_graph", with the lower-case "g" as written.
      /// </summary>
      public static RecupEvent_graphRow Obj(C1.Data.C1DataRow a) {
      if (a == null || !a.CheckFullRowsetName("ds_recup_events", "RecupEvent_graph"))
        return null;
  
      return new RecupEvent_graphRow(a);
    }

      public C1.Data.C1DataRow Row {
      get { return _c1DataRow; }
    }

    public static string TableViewName {
      get { return "RecupEvent_graph"; }
    }
  


          public int RecupEventKey {
        get {
          return (int)(this._c1DataRow.GetFieldValueNotNull(0));
        }
        set {
          this._c1DataRow.SetFieldValue(0, value);
        }
      }

      public bool IsRecupEventKeyNull() {
        return this._c1DataRow.IsFieldValueNull(0);
      }

      public void SetRecupEventKeyNull() {
        this._c1DataRow.SetFieldValueNull(0);
      }

      public static string FieldNameRecupEventKey {
        get { return "RecupEventKey"; }
      }
    
  
  


          /// <summary>
          /// String column at ordinal 1; only a non-string stored value makes the cast throw.
          /// </summary>
          public string AthleteName {
        get {
          return (string)(this._c1DataRow.GetFieldValueNotNull(1));
        }
        set {
          this._c1DataRow.SetFieldValue(1, value);
        }
      }

      public bool IsAthleteNameNull() {
        return this._c1DataRow.IsFieldValueNull(1);
      }

      public void SetAthleteNameNull() {
        this._c1DataRow.SetFieldValueNull(1);
      }

      public static string FieldNameAthleteName {
        get { return "AthleteName"; }
      }
    
  
  


          /// <summary>
          /// Ordinal 2, holding a date rather than a key or text.
          /// </summary>
          public System.DateTime EventDate {
        get {
          // Unboxed to DateTime, so the column must hold DateTime values; a stored string date
          // would throw InvalidCastException rather than be parsed.
          return (System.DateTime)(this._c1DataRow.GetFieldValueNotNull(2));
        }
        set {
          this._c1DataRow.SetFieldValue(2, value);
        }
      }

      public bool IsEventDateNull() {
        return this._c1DataRow.IsFieldValueNull(2);
      }

      public void SetEventDateNull() {
        this._c1DataRow.SetFieldValueNull(2);
      }

      public static string FieldNameEventDate {
        get { return "EventDate"; }
      }
    
  
  


          /// <summary>
          /// Ordinal 3, the only floating-point column among these classes.
          /// </summary>
          public double Avg_score {
        get {
          // Unboxed to double, so the stored value must be a boxed double; for example, a boxed
          // 4.5d reads fine, while a boxed 4.5f or decimal throws InvalidCastException instead of
          // converting.
          return (double)(this._c1DataRow.GetFieldValueNotNull(3));
        }
        set {
          this._c1DataRow.SetFieldValue(3, value);
        }
      }

      public bool IsAvg_scoreNull() {
        return this._c1DataRow.IsFieldValueNull(3);
      }

      public void SetAvg_scoreNull() {
        this._c1DataRow.SetFieldValueNull(3);
      }

      /// <summary>
      /// Keeps the underscore and lower-case "s" of the schema column name.
      /// </summary>
      public static string FieldNameAvg_score {
        get { return "Avg_score"; }
      }
    
  
}



}
