/*
 * Wraps one C1DataRow of the ConditionEvents row set in the ds_cond_events data set behind typed
 * properties. Obj checks the row's full row set name before building the wrapper. Each typed
 * property reads or writes one fixed column ordinal of that row, and the Is...Null and Set...Null
 * pairs test and clear those columns. Three methods follow child relations and one follows a
 * parent relation, each by relation name, and each C1DataRow they find is wrapped in its own row
 * class. The wrapper keeps no data of its own, so every read and write goes straight to the
 * underlying row.
 */
using System;
using System.Xml.Serialization;
using C1.Data;
namespace garrelor.DataObjects.ds_cond_events {
	public class ConditionEventsRow {
		/// <summary>
		/// The only state the class has is the row that every accessor reads and writes; only the
		/// constructor assigns it.
		/// </summary>
		private C1DataRow	 _c1DataRow;
		/// <summary>
		/// Internal, so code outside this assembly gets a wrapper through Obj; this constructor
		/// does no row set check of its own.
		/// </summary>
		internal ConditionEventsRow(C1DataRow dr) {
			_c1DataRow = dr;
		}
		/// <summary>
		/// Returns null instead of throwing when dr is null or belongs to another row set, so a row
		/// from ds_cond_plan gives null here; the &amp;&amp; short-circuit keeps
		/// CheckFullRowsetName from being called on a null row.
		/// </summary>
		static public ConditionEventsRow Obj(C1DataRow dr) {
			return (dr != null && dr.CheckFullRowsetName("ds_cond_events","ConditionEvents") ? new ConditionEventsRow(dr) : null);
		}
		public C1DataRow Row {
			get { return _c1DataRow; }
		}
		public static string TableViewName{
			get { return "ConditionEvents"; }
		}
		/// <summary>
		/// Accessors address columns by ordinals 0 to 6, not by name, so they depend on the column
		/// order of the ConditionEvents row set; the getter casts straight to int, so call
		/// IsConditionEventKeyNull first when the column may hold null.
		/// </summary>
		public int ConditionEventKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(0)); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		public bool IsConditionEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetConditionEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameConditionEventKey {
			get { return "ConditionEventKey"; }
		}
		public System.DateTime EventDate {
			get { return ( (System.DateTime)_c1DataRow.GetFieldValueNotNull(1)); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		public bool IsEventDateNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetEventDateNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameEventDate {
			get { return "EventDate"; }
		}
		public int ConditionPlanDayKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(2)); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		public bool IsConditionPlanDayKeyNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetConditionPlanDayKeyNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameConditionPlanDayKey {
			get { return "ConditionPlanDayKey"; }
		}
		public int TestGroupSubjectKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(3)); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		public bool IsTestGroupSubjectKeyNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameTestGroupSubjectKey {
			get { return "TestGroupSubjectKey"; }
		}
		public int EventstatusKey {
			get { return ( (int)_c1DataRow.GetFieldValueNotNull(4)); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		public bool IsEventstatusKeyNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetEventstatusKeyNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameEventstatusKey {
			get { return "EventstatusKey"; }
		}
		/// <summary>
		/// EventTime is its own DateTime column at ordinal 5, read and written separately from
		/// EventDate at ordinal 1.
		/// </summary>
		public System.DateTime EventTime {
			get { return ( (System.DateTime)_c1DataRow.GetFieldValueNotNull(5)); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		public bool IsEventTimeNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetEventTimeNull() { _c1DataRow.SetFieldValueNull(5); }
		public static string FieldNameEventTime {
			get { return "EventTime"; }
		}
		/// <summary>
		/// Notes also goes through GetFieldValueNotNull, so test the column with IsNotesNull rather
		/// than by reading it.
		/// </summary>
		public string Notes {
			get { return ( (string)_c1DataRow.GetFieldValueNotNull(6)); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(6); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(6); }
		public static string FieldNameNotes {
			get { return "Notes"; }
		}
		/// <summary>
		/// Walks the relation whose name RelationNameConditionEvents___ConditionEventTiming also
		/// returns, and gives one wrapper per child in the order GetChildRows returns them, so 3
		/// timing rows give a 3-element array; the wrappers are built directly, without Obj's
		/// check.
		/// </summary>
		public ConditionEventTimingRow[] GetConditionEventTimingRows() {
			C1DataRow[] drs=_c1DataRow.GetChildRows("ConditionEvents - ConditionEventTiming");
			int crows=drs.Length;
			ConditionEventTimingRow[] ret=new ConditionEventTimingRow[crows];
			for (int i=0; i<crows;i++){
				ret[i] = new ConditionEventTimingRow(drs[i]);
			}
			return ret;
		}
		/// <summary>
		/// Returns the same string the method above passes to GetChildRows, so the two must be
		/// changed together.
		/// </summary>
		static public string RelationNameConditionEvents___ConditionEventTiming{
			get { return "ConditionEvents - ConditionEventTiming"; }
		}
		/// <summary>
		/// Same pattern as GetConditionEventTimingRows, over the CondEvent_PlanTiming relation.
		/// </summary>
		public CondEvent_PlanTimingRow[] GetCondEvent_PlanTimingRows() {
			C1DataRow[] drs=_c1DataRow.GetChildRows("ConditionEvents - CondEvent_PlanTiming");
			int crows=drs.Length;
			CondEvent_PlanTimingRow[] ret=new CondEvent_PlanTimingRow[crows];
			for (int i=0; i<crows;i++){
				ret[i] = new CondEvent_PlanTimingRow(drs[i]);
			}
			return ret;
		}
		static public string RelationNameConditionEvents___CondEvent_PlanTiming{
			get { return "ConditionEvents - CondEvent_PlanTiming"; }
		}
		/// <summary>
		/// Same pattern again, over the CondEvent_EventInfo relation.
		/// </summary>
		public CondEvent_EventInfoRow[] GetCondEvent_EventInfoRows() {
			C1DataRow[] drs=_c1DataRow.GetChildRows("ConditionEvents - CondEvent_EventInfo");
			int crows=drs.Length;
			CondEvent_EventInfoRow[] ret=new CondEvent_EventInfoRow[crows];
			for (int i=0; i<crows;i++){
				ret[i] = new CondEvent_EventInfoRow(drs[i]);
			}
			return ret;
		}
		static public string RelationNameConditionEvents___CondEvent_EventInfo{
			get { return "ConditionEvents - CondEvent_EventInfo"; }
		}
		/// <summary>
		/// Here this row is the child side of the relation, so there is at most one parent; null
		/// comes back when GetParentRow returns null.
		/// </summary>
		public CondEvent_Athlete_InfoRow GetCondEvent_Athlete_InfoRow() {
			C1DataRow dr=_c1DataRow.GetParentRow("CondEvent_Athlete_Info - ConditionEvents");
			return( dr== null ? null : new CondEvent_Athlete_InfoRow(dr));
		}
	}
}
