/*
 * Typed wrappers over C1DataRow objects for four table views of the ds_WOmaxLoad dataset, each
 * built the same way: a static Obj factory that checks the dataset and view name, properties that
 * read and write fields by ordinal, IsXNull and SetXNull pairs, and static name constants.
 * WOmaxLoad_EquipExer and WOmaxLoad_Plan_Info rows navigate up to a MaxLoadReadEvents parent, and
 * WOmaxLoad_Plan rows navigate up to a WOmaxLoad_Athlete_Info parent. WOMaxload_graph rows have no
 * navigation, only a wide set of keys, a date, a load and descriptions. Each wrapper holds only
 * its row, so reads and writes go directly to it.
 */
namespace lanlalin.DataObjects.ds_WOmaxLoad
{
	using System;


public class WOmaxLoad_EquipExerRow	{
		/// <summary>
		/// The only state; all properties and the parent lookup act on this row, and Row returns it
		/// unchanged.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOmaxLoad_EquipExerRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row or for one that fails the check against ds_WOmaxLoad and
		/// WOmaxLoad_EquipExer; callers must test the result before use.
		/// </summary>
		public static WOmaxLoad_EquipExerRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_WOmaxLoad", "WOmaxLoad_EquipExer"))) ? null : new WOmaxLoad_EquipExerRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		public static string TableViewName {
			get {
				return("WOmaxLoad_EquipExer");
			}
		}

		/// <summary>
		/// Ordinals 0 to 3 in this class follow the view's column order; the cast requires a boxed
		/// int and throws InvalidCastException for any other runtime type.
		/// </summary>
		public int WOPlanExerciseKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsWOPlanExerciseKeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOPlanExerciseKeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameWOPlanExerciseKey {
			get {
				return("WOPlanExerciseKey");
			}
		}

		/// <summary>
		/// Spelled with a lower-case k in the property, the null methods and the FieldName string
		/// alike, so lookups by name must use this exact casing.
		/// </summary>
		public int WOPlankey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsWOPlankeyNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOPlankeyNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameWOPlankey {
			get {
				return("WOPlankey");
			}
		}

		/// <summary>
		/// The value stored at ordinal 2 is only read and written here; GetMaxLoadReadEventsRow
		/// finds the parent through the relation, not by reading this property.
		/// </summary>
		public int MaxLoadReadEventKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsMaxLoadReadEventKeyNull()	{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetMaxLoadReadEventKeyNull()	{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameMaxLoadReadEventKey {
			get {
				return("MaxLoadReadEventKey");
			}
		}

		public string Equipment_Exercise {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsEquipment_ExerciseNull()	{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetEquipment_ExerciseNull()	{
			_c1DataRow.SetFieldValueNull(3);
		}
		/// <summary>
		/// Returns Equipment Exercise with a space, not the underscore used in the property name,
		/// so field names derived from property names would not match; use this constant.
		/// </summary>
		public static string FieldNameEquipment_Exercise {
			get {
				return("Equipment Exercise");
			}
		}

		/// <summary>
		/// No RelationName constant is declared in this class, so this literal must be kept in step
		/// by hand wherever the same relation name appears. Returns null when the row has no
		/// parent.
		/// </summary>
		public MaxLoadReadEventsRow GetMaxLoadReadEventsRow()	{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("MaxLoadReadEvents - WOmaxLoad_EquipExer");
			return (parentRow == null) ? null : new MaxLoadReadEventsRow(parentRow);	
		}
	}

/// <summary>
/// Wraps a WOmaxLoad_Plan_Info row of two fields, keyed to a MaxLoadReadEvents parent.
/// </summary>
public class WOmaxLoad_Plan_InfoRow	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOmaxLoad_Plan_InfoRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		public static WOmaxLoad_Plan_InfoRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_WOmaxLoad", "WOmaxLoad_Plan_Info"))) ? null : new WOmaxLoad_Plan_InfoRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		public static string TableViewName {
			get {
				return("WOmaxLoad_Plan_Info");
			}
		}

		/// <summary>
		/// The same field name sits at ordinal 0 here, at ordinal 2 in WOmaxLoad_EquipExerRow and
		/// at ordinal 8 in WOMaxload_graphRow, so ordinals must not be copied between wrappers.
		/// </summary>
		public int MaxLoadReadEventKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsMaxLoadReadEventKeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetMaxLoadReadEventKeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameMaxLoadReadEventKey {
			get {
				return("MaxLoadReadEventKey");
			}
		}

		/// <summary>
		/// Same field name and string cast as WOmaxLoad_PlanRow.WOPlanTitle, but read from ordinal
		/// 1 of this view.
		/// </summary>
		public string WOPlanTitle {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsWOPlanTitleNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOPlanTitleNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameWOPlanTitle {
			get {
				return("WOPlanTitle");
			}
		}

		/// <summary>
		/// Reaches the same parent type as WOmaxLoad_EquipExerRow, over a different relation
		/// literal; null when no parent row exists.
		/// </summary>
		public MaxLoadReadEventsRow GetMaxLoadReadEventsRow()	{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("MaxLoadReadEvents - WOmaxLoad_Plan_Info");
			return (parentRow == null) ? null : new MaxLoadReadEventsRow(parentRow);	
		}
	}

/// <summary>
/// Wraps a WOmaxLoad_Plan row of three fields, with navigation up to a WOmaxLoad_Athlete_Info
/// parent.
/// </summary>
public class WOmaxLoad_PlanRow	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOmaxLoad_PlanRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		public static WOmaxLoad_PlanRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_WOmaxLoad", "WOmaxLoad_Plan"))) ? null : new WOmaxLoad_PlanRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		public static string TableViewName {
			get {
				return("WOmaxLoad_Plan");
			}
		}

		public int WOPlankey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsWOPlankeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetWOPlankeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameWOPlankey {
			get {
				return("WOPlankey");
			}
		}

		public string WOPlanTitle {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsWOPlanTitleNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOPlanTitleNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameWOPlanTitle {
			get {
				return("WOPlanTitle");
			}
		}

		/// <summary>
		/// Written TestGroupSubjectKey here but TestgroupSubjectKey in WOMaxload_graphRow; each
		/// FieldName constant returns its own class's casing.
		/// </summary>
		public int TestGroupSubjectKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsTestGroupSubjectKeyNull()	{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetTestGroupSubjectKeyNull()	{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameTestGroupSubjectKey {
			get {
				return("TestGroupSubjectKey");
			}
		}

		/// <summary>
		/// The parent is wrapped through the constructor of WOmaxLoad_Athlete_InfoRow without an
		/// Obj check; a row with no parent yields null.
		/// </summary>
		public WOmaxLoad_Athlete_InfoRow GetWOmaxLoad_Athlete_InfoRow()	{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("WOmaxLoad_Athlete_Info - WOmaxLoad_Plan");
			return (parentRow == null) ? null : new WOmaxLoad_Athlete_InfoRow(parentRow);	
		}
	}

/// <summary>
/// Wraps a WOMaxload_graph row of twelve fields, ordinals 0 to 11, and has no relation methods, so
/// keys such as WOPlankey and MaxLoadReadEventKey are plain values here.
/// </summary>
public class WOMaxload_graphRow	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOMaxload_graphRow (C1.Data.C1DataRow c1DataRow)	{
			_c1DataRow = c1DataRow;
		}

		public static WOMaxload_graphRow Obj(C1.Data.C1DataRow c1DataRow)	{
			return (c1DataRow == null || !(c1DataRow.CheckFullRowsetName("ds_WOmaxLoad", "WOMaxload_graph"))) ? null : new WOMaxload_graphRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row {
			get {
				return(_c1DataRow);
			}
		}

		public static string TableViewName {
			get {
				return("WOMaxload_graph");
			}
		}

		/// <summary>
		/// Lower-case g, unlike TestGroupSubjectKey in WOmaxLoad_PlanRow.
		/// </summary>
		public int TestgroupSubjectKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(0)));
			}
			set {
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsTestgroupSubjectKeyNull()	{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetTestgroupSubjectKeyNull()	{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameTestgroupSubjectKey {
			get {
				return("TestgroupSubjectKey");
			}
		}

		/// <summary>
		/// Unboxed as DateTime, a value type, so the field's null state can only be seen through
		/// IsReadingDateNull and only set through SetReadingDateNull.
		/// </summary>
		public DateTime ReadingDate {
			get {
				return ((DateTime) (_c1DataRow.GetFieldValueNotNull(1)));
			}
			set {
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsReadingDateNull()	{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetReadingDateNull()	{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameReadingDate {
			get {
				return("ReadingDate");
			}
		}

		/// <summary>
		/// Unboxed as int from ordinal 2; a stored value of another numeric type, such as a
		/// decimal, throws InvalidCastException rather than converting.
		/// </summary>
		public int MaxLoad {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(2)));
			}
			set {
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsMaxLoadNull()	{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetMaxLoadNull()	{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameMaxLoad {
			get {
				return("MaxLoad");
			}
		}

		/// <summary>
		/// The spelling Excercise is shared by the property, the methods and the FieldName string,
		/// so lookups must use it as written.
		/// </summary>
		public int EquipmentExcerciseKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(3)));
			}
			set {
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		public bool IsEquipmentExcerciseKeyNull()	{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetEquipmentExcerciseKeyNull()	{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameEquipmentExcerciseKey {
			get {
				return("EquipmentExcerciseKey");
			}
		}

		public int WOPlanExerciseKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(4)));
			}
			set {
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		public bool IsWOPlanExerciseKeyNull()	{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetWOPlanExerciseKeyNull()	{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameWOPlanExerciseKey {
			get {
				return("WOPlanExerciseKey");
			}
		}

		public int MaxLoadExerKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(5)));
			}
			set {
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		public bool IsMaxLoadExerKeyNull()	{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetMaxLoadExerKeyNull()	{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameMaxLoadExerKey {
			get {
				return("MaxLoadExerKey");
			}
		}

		public int WOplanTimingKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(6)));
			}
			set {
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		public bool IsWOplanTimingKeyNull()	{
			return _c1DataRow.IsFieldValueNull(6);
		}
		public void SetWOplanTimingKeyNull()	{
			_c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameWOplanTimingKey {
			get {
				return("WOplanTimingKey");
			}
		}

		public int WOPlankey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(7)));
			}
			set {
				_c1DataRow.SetFieldValue(7, value);
			}
		}
		public bool IsWOPlankeyNull()	{
			return _c1DataRow.IsFieldValueNull(7);
		}
		public void SetWOPlankeyNull()	{
			_c1DataRow.SetFieldValueNull(7);
		}
		public static string FieldNameWOPlankey {
			get {
				return("WOPlankey");
			}
		}

		public int MaxLoadReadEventKey {
			get {
				return ((int) (_c1DataRow.GetFieldValueNotNull(8)));
			}
			set {
				_c1DataRow.SetFieldValue(8, value);
			}
		}
		public bool IsMaxLoadReadEventKeyNull()	{
			return _c1DataRow.IsFieldValueNull(8);
		}
		public void SetMaxLoadReadEventKeyNull()	{
			_c1DataRow.SetFieldValueNull(8);
		}
		public static string FieldNameMaxLoadReadEventKey {
			get {
				return("MaxLoadReadEventKey");
			}
		}

		/// <summary>
		/// Ordinals 9 to 11 hold strings; a string cast passes a null reference through as null
		/// instead of throwing.
		/// </summary>
		public string EquipmentDesc {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(9)));
			}
			set {
				_c1DataRow.SetFieldValue(9, value);
			}
		}
		public bool IsEquipmentDescNull()	{
			return _c1DataRow.IsFieldValueNull(9);
		}
		public void SetEquipmentDescNull()	{
			_c1DataRow.SetFieldValueNull(9);
		}
		public static string FieldNameEquipmentDesc {
			get {
				return("EquipmentDesc");
			}
		}

		public string ExerciseDesc {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(10)));
			}
			set {
				_c1DataRow.SetFieldValue(10, value);
			}
		}
		public bool IsExerciseDescNull()	{
			return _c1DataRow.IsFieldValueNull(10);
		}
		public void SetExerciseDescNull()	{
			_c1DataRow.SetFieldValueNull(10);
		}
		public static string FieldNameExerciseDesc {
			get {
				return("ExerciseDesc");
			}
		}

		public string AthleteName {
			get {
				return ((string) (_c1DataRow.GetFieldValueNotNull(11)));
			}
			set {
				_c1DataRow.SetFieldValue(11, value);
			}
		}
		public bool IsAthleteNameNull()	{
			return _c1DataRow.IsFieldValueNull(11);
		}
		public void SetAthleteNameNull()	{
			_c1DataRow.SetFieldValueNull(11);
		}
		public static string FieldNameAthleteName {
			get {
				return("AthleteName");
			}
		}

	}
}
