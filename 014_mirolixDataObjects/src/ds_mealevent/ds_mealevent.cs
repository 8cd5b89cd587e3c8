/*
 * Typed wrappers over C1DataRow objects from the ds_mealevent schema, one class per table view:
 * Meal_Athlete_Info, MealEvents, MealEvent_Timing and MealEventTiming. Each wrapper holds one row
 * and reads or writes its columns by fixed ordinal, casting the stored object to the column's .NET
 * type, with paired Is...Null and Set...Null methods for null handling. Navigation follows named
 * relations: Meal_Athlete_Info leads to MealEvents, and MealEvents leads to both MealEvent_Timing
 * and MealEventTiming. Outside code gets a wrapper from the static Obj factory, which checks the
 * rowset name first; relation methods call the internal constructor directly.
 */
using System;
using C1.Data;

namespace mirolix.DataObjects.ds_mealevent
{
	/// <summary>
	/// Wraps one Meal_Athlete_Info row; it has three child relations and no parent getter, so
	/// navigation in this schema starts here.
	/// </summary>
	public class Meal_Athlete_InfoRow
	{
		/// <summary>
		/// Returns null both for a null row and for a row that fails CheckFullRowsetName against
		/// "ds_mealevent" and this class's TableViewName, so callers must null-check the result
		/// before touching any property.
		/// </summary>
		public static Meal_Athlete_InfoRow Obj(C1DataRow r)
		{
			return r != null && r.CheckFullRowsetName(@"ds_mealevent", TableViewName)
				? new Meal_Athlete_InfoRow(r)
				: null;
		}

		
		/// <summary>
		/// The single row every accessor and relation method goes through; it is assigned only in
		/// the constructor, so a wrapper stays bound to one row for its whole life.
		/// </summary>
		private C1DataRow _c1DataRow;
		
		/// <summary>
		/// Does no check of its own; Obj and the relation methods decide which rows reach it, so
		/// code inside the assembly that calls it directly must pass a Meal_Athlete_Info row
		/// itself.
		/// </summary>
		internal Meal_Athlete_InfoRow(C1DataRow r)
		{
			_c1DataRow = r;
		}
		
		/// <summary>
		/// Gives access to the raw row for C1DataRow members the wrapper does not expose; it is the
		/// same object the typed properties read and write.
		/// </summary>
		public C1DataRow Row { get { return _c1DataRow; } }
		
		/// <summary>
		/// Obj compares rows against this string, so it must match the view name in the schema
		/// exactly.
		/// </summary>
		public static string TableViewName { get { return "Meal_Athlete_Info"; } }
		
		
		/// <summary>
		/// Accessors address columns by position, 0 to 4 in this class, so these indexes must
		/// follow the column order of the Meal_Athlete_Info view; if that order changes, properties
		/// read and write the wrong fields. Int32 cannot carry null, so IsTestGroupSubjectKeyNull
		/// is the way to tell a null key from a real value.
		/// </summary>
		public Int32 TestGroupSubjectKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		
		public bool IsTestGroupSubjectKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		
		/// <summary>
		/// Stores a null in column 0 instead of a default number; assigning 0 through the property
		/// would store a real zero.
		/// </summary>
		public void SetTestGroupSubjectKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		/// <summary>
		/// Column name for name-based lookups; here it equals the property name, which does not
		/// hold for every column.
		/// </summary>
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }

		
		public String AthleteName
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameAthleteName { get { return "AthleteName"; } }

		
		public String TestGroupName
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		
		public bool IsTestGroupNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		
		public void SetTestGroupNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameTestGroupName { get { return "TestGroupName"; } }

		
		/// <summary>
		/// Column 3; DateTime is a value type, so a null date can only be detected through
		/// IsGroup_Start_DateNull.
		/// </summary>
		public DateTime Group_Start_Date
		{
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		
		public bool IsGroup_Start_DateNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		
		public void SetGroup_Start_DateNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		/// <summary>
		/// The schema column name contains spaces while the property uses underscores; name-based
		/// lookups must use this string, not the property name.
		/// </summary>
		public static string FieldNameGroup_Start_Date { get { return "Group Start Date"; } }

		
		/// <summary>
		/// Column 4, the last ordinal in this view.
		/// </summary>
		public Int32 AthleteKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }

		
		/// <summary>
		/// Builds a fresh array on each call with one new wrapper per child row, in the order
		/// GetChildRows returns them; when GetChildRows returns an empty array the result is a
		/// zero-length array, and wrappers from separate calls are distinct objects over the same
		/// rows.
		/// </summary>
		public MealEventsRow[] GetMealEventsRows()
		{
			// This literal repeats RelationNameMeal_Athlete_Info___MealEvents and MealEventsRow's
			// parent lookup; all three must change together if the relation is renamed.
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"Meal_Athlete_Info - MealEvents");
			int iN = rs.Length;
			MealEventsRow[] drs = new MealEventsRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEventsRow(rs[i]);
			return drs;
		}

		/// <summary>
		/// Published for code that calls GetChildRows or GetParentRow on the raw Row itself.
		/// </summary>
		public static string RelationNameMeal_Athlete_Info___MealEvents { get { return @"Meal_Athlete_Info - MealEvents"; } }
		
		
		/// <summary>
		/// Same pattern as GetMealEventsRows over the "Meal_Athlete_Info - MealEvent_day" relation.
		/// </summary>
		public MealEvent_dayRow[] GetMealEvent_dayRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"Meal_Athlete_Info - MealEvent_day");
			int iN = rs.Length;
			MealEvent_dayRow[] drs = new MealEvent_dayRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEvent_dayRow(rs[i]);
			return drs;
		}

		public static string RelationNameMeal_Athlete_Info___MealEvent_day { get { return @"Meal_Athlete_Info - MealEvent_day"; } }
		
		
		/// <summary>
		/// Same pattern over the "Meal_Athlete_Info - MealEvent_AthleteCost" relation.
		/// </summary>
		public MealEvent_AthleteCostRow[] GetMealEvent_AthleteCostRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"Meal_Athlete_Info - MealEvent_AthleteCost");
			int iN = rs.Length;
			MealEvent_AthleteCostRow[] drs = new MealEvent_AthleteCostRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEvent_AthleteCostRow(rs[i]);
			return drs;
		}

		public static string RelationNameMeal_Athlete_Info___MealEvent_AthleteCost { get { return @"Meal_Athlete_Info - MealEvent_AthleteCost"; } }
		
	}
	
	
	/// <summary>
	/// Wraps one MealEvents row, the middle of the chain: a parent in Meal_Athlete_Info and
	/// children in four relations.
	/// </summary>
	public class MealEventsRow
	{
		/// <summary>
		/// Same gate as the other factories, here checking for the MealEvents view.
		/// </summary>
		public static MealEventsRow Obj(C1DataRow r)
		{
			return r != null && r.CheckFullRowsetName(@"ds_mealevent", TableViewName)
				? new MealEventsRow(r)
				: null;
		}

		
		private C1DataRow _c1DataRow;
		
		internal MealEventsRow(C1DataRow r)
		{
			_c1DataRow = r;
		}
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "MealEvents"; } }
		
		
		/// <summary>
		/// Column 0; ordinals 0 to 6 in this class follow the MealEvents column order.
		/// </summary>
		public Int32 MealEventKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		
		public bool IsMealEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		
		public void SetMealEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealEventKey { get { return "MealEventKey"; } }

		
		/// <summary>
		/// EventDate and EventTime are separate DateTime columns at ordinals 1 and 2; the wrapper
		/// never combines them.
		/// </summary>
		public DateTime EventDate
		{
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		
		public bool IsEventDateNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		
		public void SetEventDateNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameEventDate { get { return "EventDate"; } }

		
		public DateTime EventTime
		{
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		
		public bool IsEventTimeNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		
		public void SetEventTimeNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameEventTime { get { return "EventTime"; } }

		
		public Int32 MealPlanDayKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		
		public bool IsMealPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		
		public void SetMealPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameMealPlanDayKey { get { return "MealPlanDayKey"; } }

		
		/// <summary>
		/// Same name as Meal_Athlete_Info's column 0, but at ordinal 4 in this view; ordinals are
		/// per table view, so accessors cannot be copied between classes without renumbering.
		/// </summary>
		public Int32 TestGroupSubjectKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		
		public bool IsTestGroupSubjectKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		
		public void SetTestGroupSubjectKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; } }

		
		public Int32 EventStatusKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		
		public bool IsEventStatusKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		
		public void SetEventStatusKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameEventStatusKey { get { return "EventStatusKey"; } }

		
		/// <summary>
		/// Column 6, the last ordinal in this view.
		/// </summary>
		public String Notes
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		
		
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameNotes { get { return "Notes"; } }

		
		/// <summary>
		/// Walks "Meal_Athlete_Info - MealEvents" from the child side and returns null when
		/// GetParentRow finds no parent; the relation name property for it lives on
		/// Meal_Athlete_InfoRow.
		/// </summary>
		public Meal_Athlete_InfoRow GetMeal_Athlete_InfoRow()
		{
			C1DataRow r = _c1DataRow.GetParentRow(@"Meal_Athlete_Info - MealEvents");
			return r != null ? new Meal_Athlete_InfoRow(r) : null;
		}
		
		
		/// <summary>
		/// MealEvent_Timing and MealEventTiming are distinct child views with distinct relation
		/// names; this method wraps rows of the underscored one as MealEvent_TimingRow.
		/// </summary>
		public MealEvent_TimingRow[] GetMealEvent_TimingRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"MealEvents - MealEvent_Timing");
			int iN = rs.Length;
			MealEvent_TimingRow[] drs = new MealEvent_TimingRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEvent_TimingRow(rs[i]);
			return drs;
		}

		public static string RelationNameMealEvents___MealEvent_Timing { get { return @"MealEvents - MealEvent_Timing"; } }
		
		
		/// <summary>
		/// Child rows of the other timing view, wrapped as MealEventTimingRow, which has child
		/// relations of its own.
		/// </summary>
		public MealEventTimingRow[] GetMealEventTimingRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"MealEvents - MealEventTiming");
			int iN = rs.Length;
			MealEventTimingRow[] drs = new MealEventTimingRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEventTimingRow(rs[i]);
			return drs;
		}

		public static string RelationNameMealEvents___MealEventTiming { get { return @"MealEvents - MealEventTiming"; } }
		
		
		/// <summary>
		/// Same array-building pattern over "MealEvents - MealEvent_PlanDesc".
		/// </summary>
		public MealEvent_PlanDescRow[] GetMealEvent_PlanDescRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"MealEvents - MealEvent_PlanDesc");
			int iN = rs.Length;
			MealEvent_PlanDescRow[] drs = new MealEvent_PlanDescRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEvent_PlanDescRow(rs[i]);
			return drs;
		}

		public static string RelationNameMealEvents___MealEvent_PlanDesc { get { return @"MealEvents - MealEvent_PlanDesc"; } }
		
		
		/// <summary>
		/// Same array-building pattern over "MealEvents - MealEvent_Cost".
		/// </summary>
		public MealEvent_CostRow[] GetMealEvent_CostRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"MealEvents - MealEvent_Cost");
			int iN = rs.Length;
			MealEvent_CostRow[] drs = new MealEvent_CostRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEvent_CostRow(rs[i]);
			return drs;
		}

		public static string RelationNameMealEvents___MealEvent_Cost { get { return @"MealEvents - MealEvent_Cost"; } }
		
	}
	
	
	/// <summary>
	/// Wraps one MealEvent_Timing row; it has a parent getter back to MealEvents and no child
	/// relations.
	/// </summary>
	public class MealEvent_TimingRow
	{
		public static MealEvent_TimingRow Obj(C1DataRow r)
		{
			// Rejects null and rows outside the MealEvent_Timing view.
			return r != null && r.CheckFullRowsetName(@"ds_mealevent", TableViewName)
				? new MealEvent_TimingRow(r)
				: null;
		}

		
		private C1DataRow _c1DataRow;
		
		internal MealEvent_TimingRow(C1DataRow r)
		{
			_c1DataRow = r;
		}
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "MealEvent_Timing"; } }
		
		
		/// <summary>
		/// Columns are addressed at ordinals 0 to 7 and must follow the MealEvent_Timing column
		/// order.
		/// </summary>
		public Int32 MealPlanTimingKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		
		public bool IsMealPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		
		public void SetMealPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanTimingKey { get { return "MealPlanTimingKey"; } }

		
		public Int32 MealEventKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		
		public bool IsMealEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		
		public void SetMealEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealEventKey { get { return "MealEventKey"; } }

		
		public Int32 DayNumber
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		
		public bool IsDayNumberNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		
		public void SetDayNumberNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameDayNumber { get { return "DayNumber"; } }

		
		public String MealPlanName
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		
		public bool IsMealPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		
		public void SetMealPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameMealPlanName { get { return "MealPlanName"; } }

		
		public String TimingDesc
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		
		public bool IsTimingDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		
		public void SetTimingDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameTimingDesc { get { return "TimingDesc"; } }

		
		/// <summary>
		/// A separate column from TimingDesc at ordinal 4; its schema name contains a space, which
		/// FieldNameTiming_Description keeps.
		/// </summary>
		public String Timing_Description
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		
		public bool IsTiming_DescriptionNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		
		public void SetTiming_DescriptionNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameTiming_Description { get { return "Timing Description"; } }

		
		public Int32 MealPlanDayKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		
		
		public bool IsMealPlanDayKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		
		public void SetMealPlanDayKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameMealPlanDayKey { get { return "MealPlanDayKey"; } }

		
		public Int32 MealTimingKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}
		
		
		public bool IsMealTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		
		
		public void SetMealTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		
		public static string FieldNameMealTimingKey { get { return "MealTimingKey"; } }

		
		/// <summary>
		/// Uses the "MealEvents - MealEvent_Timing" relation; returns null when the row has no
		/// parent.
		/// </summary>
		public MealEventsRow GetMealEventsRow()
		{
			C1DataRow r = _c1DataRow.GetParentRow(@"MealEvents - MealEvent_Timing");
			return r != null ? new MealEventsRow(r) : null;
		}
		
	}
	
	
	/// <summary>
	/// Wraps one MealEventTiming row, which sits between MealEvents and three child views.
	/// </summary>
	public class MealEventTimingRow
	{
		public static MealEventTimingRow Obj(C1DataRow r)
		{
			return r != null && r.CheckFullRowsetName(@"ds_mealevent", TableViewName)
				? new MealEventTimingRow(r)
				: null;
		}

		
		private C1DataRow _c1DataRow;
		
		internal MealEventTimingRow(C1DataRow r)
		{
			_c1DataRow = r;
		}
		
		public C1DataRow Row { get { return _c1DataRow; } }
		
		public static string TableViewName { get { return "MealEventTiming"; } }
		
		
		/// <summary>
		/// Column 0; this view also carries MealPlanTimingKey, but at ordinal 1, not 0 as in
		/// MealEvent_Timing.
		/// </summary>
		public Int32 MealEventTimingKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		
		public bool IsMealEventTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		
		public void SetMealEventTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealEventTimingKey { get { return "MealEventTimingKey"; } }

		
		public Int32 MealPlanTimingKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		
		public bool IsMealPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		
		public void SetMealPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameMealPlanTimingKey { get { return "MealPlanTimingKey"; } }

		
		public Int32 MealEventKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		
		public bool IsMealEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		
		public void SetMealEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameMealEventKey { get { return "MealEventKey"; } }

		
		public String Notes
		{
			get { return (String)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameNotes { get { return "Notes"; } }

		
		/// <summary>
		/// HungerBeforeKey and HungerAfterKey are Int32 columns at ordinals 4 and 5; use their
		/// Is...Null methods to detect missing values.
		/// </summary>
		public Int32 HungerBeforeKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		
		public bool IsHungerBeforeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		
		public void SetHungerBeforeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameHungerBeforeKey { get { return "HungerBeforeKey"; } }

		
		public Int32 HungerAfterKey
		{
			get { return (Int32)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		
		public bool IsHungerAfterKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		
		public void SetHungerAfterKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameHungerAfterKey { get { return "HungerAfterKey"; } }

		
		/// <summary>
		/// Goes through "MealEvents - MealEventTiming", a different relation from the one
		/// MealEvent_TimingRow uses, although both return a MealEventsRow.
		/// </summary>
		public MealEventsRow GetMealEventsRow()
		{
			C1DataRow r = _c1DataRow.GetParentRow(@"MealEvents - MealEventTiming");
			return r != null ? new MealEventsRow(r) : null;
		}
		
		
		/// <summary>
		/// Same array-building pattern as the other child getters, over "MealEventTiming -
		/// MealIntake".
		/// </summary>
		public MealIntakeRow[] GetMealIntakeRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"MealEventTiming - MealIntake");
			int iN = rs.Length;
			MealIntakeRow[] drs = new MealIntakeRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealIntakeRow(rs[i]);
			return drs;
		}

		public static string RelationNameMealEventTiming___MealIntake { get { return @"MealEventTiming - MealIntake"; } }
		
		
		/// <summary>
		/// Child rows through "MealEventTiming - MealEvent_TimingDesc".
		/// </summary>
		public MealEvent_TimingDescRow[] GetMealEvent_TimingDescRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"MealEventTiming - MealEvent_TimingDesc");
			int iN = rs.Length;
			MealEvent_TimingDescRow[] drs = new MealEvent_TimingDescRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEvent_TimingDescRow(rs[i]);
			return drs;
		}

		public static string RelationNameMealEventTiming___MealEvent_TimingDesc { get { return @"MealEventTiming - MealEvent_TimingDesc"; } }
		
		
		/// <summary>
		/// Child rows through "MealEventTiming - MealEvent_Recipe", the last of this view's three
		/// relations.
		/// </summary>
		public MealEvent_RecipeRow[] GetMealEvent_RecipeRows()
		{
			C1DataRow[] rs = _c1DataRow.GetChildRows(@"MealEventTiming - MealEvent_Recipe");
			int iN = rs.Length;
			MealEvent_RecipeRow[] drs = new MealEvent_RecipeRow[iN];
			for (int i = 0; i < iN; i++)
				drs[i] = new MealEvent_RecipeRow(rs[i]);
			return drs;
		}

		public static string RelationNameMealEventTiming___MealEvent_Recipe { get { return @"MealEventTiming - MealEvent_Recipe"; } }
		
	}
}
