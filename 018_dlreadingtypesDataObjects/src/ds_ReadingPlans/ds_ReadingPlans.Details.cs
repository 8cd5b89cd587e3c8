using System;
using System.Security.Permissions;
using C1.Data;

namespace dl_readingtypes.DataObjects.ds_ReadingPlans {
	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>ReadPlan_ReadingTypeUOM</c> table.
	/// </summary>
	public class ReadPlan_ReadingTypeUOMRow {

		/// <summary>
		/// This wrapper holds no data of its own. Every property reads and writes straight through
		/// to this row, so two wrappers over the same row always see each other's changes.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// The internal constructor does no rowset check. Code inside the assembly can wrap any
		/// row, and a mismatch only shows up later as wrong columns or cast failures.
		/// </summary>
		internal ReadPlan_ReadingTypeUOMRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="ReadPlan_ReadingTypeUOMRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>ReadPlan_ReadingTypeUOMRow</returns>
		public static ReadPlan_ReadingTypeUOMRow Obj(C1.Data.C1DataRow dr) {
			// Obj is the checked entry point. It returns null both for a null row and for a row
			// whose rowset is not ds_ReadingPlans.ReadPlan_ReadingTypeUOM, so callers must test
			// for null before using the wrapper.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_ReadingTypeUOM")) ? null : new ReadPlan_ReadingTypeUOMRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "ReadPlan_ReadingTypeUOM"; } }

		/// <summary>
		/// Gets or sets the value of <c>ReadingTypeUOMKey</c> field.
		/// </summary>
		public int ReadingTypeUOMKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Field access is by column position, not by name. Index 0 must stay the key column of
			// this table, and reordering the table's columns silently remaps every accessor in
			// this class.
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingTypeUOMKey</c> is null or not.
		/// </summary>
		public bool IsReadingTypeUOMKeyNull() {
			// Callers should check this before reading ReadingTypeUOMKey, because the int getter
			// has no way to return null.
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>ReadingTypeUOMKey</c> to null.
		/// </summary>
		public void SetReadingTypeUOMKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>ReadingTypeUOMKey</c>.
		/// </summary>
		public static string FieldNameReadingTypeUOMKey { get { return "ReadingTypeUOMKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>UOMClassKey</c> field.
		/// </summary>
		public int UOMClassKey { get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>UOMClassKey</c> is null or not.
		/// </summary>
		public bool IsUOMClassKeyNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>UOMClassKey</c> to null.
		/// </summary>
		public void SetUOMClassKeyNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>UOMClassKey</c>.
		/// </summary>
		public static string FieldNameUOMClassKey { get { return "UOMClassKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>ReadingPlanKey</c> field.
		/// </summary>
		public int ReadingPlanKey { get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			// ReadingPlanKey sits at index 2 in this table but at index 1 in ReadPlan_Pattern and
			// AthleteReadingPlans. The indexes are per table and must not be copied between
			// classes.
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingPlanKey</c> is null or not.
		/// </summary>
		public bool IsReadingPlanKeyNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		/// <summary>
		/// Sets the value of <c>ReadingPlanKey</c> to null.
		/// </summary>
		public void SetReadingPlanKeyNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		/// <summary>
		/// Returns the name of <c>ReadingPlanKey</c>.
		/// </summary>
		public static string FieldNameReadingPlanKey { get { return "ReadingPlanKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>ReadingTypeDesc</c> field.
		/// </summary>
		public string ReadingTypeDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingTypeDesc</c> is null or not.
		/// </summary>
		public bool IsReadingTypeDescNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		/// <summary>
		/// Sets the value of <c>ReadingTypeDesc</c> to null.
		/// </summary>
		public void SetReadingTypeDescNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		/// <summary>
		/// Returns the name of <c>ReadingTypeDesc</c>.
		/// </summary>
		public static string FieldNameReadingTypeDesc { get { return "ReadingTypeDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>UOMDesc</c> field.
		/// </summary>
		public string UOMDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>UOMDesc</c> is null or not.
		/// </summary>
		public bool IsUOMDescNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		/// <summary>
		/// Sets the value of <c>UOMDesc</c> to null.
		/// </summary>
		public void SetUOMDescNull() {
			_c1DataRow.SetFieldValueNull(4);
		}
		/// <summary>
		/// Returns the name of <c>UOMDesc</c>.
		/// </summary>
		public static string FieldNameUOMDesc { get { return "UOMDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>UOMClassDesc</c> field.
		/// </summary>
		public string UOMClassDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>UOMClassDesc</c> is null or not.
		/// </summary>
		public bool IsUOMClassDescNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		/// <summary>
		/// Sets the value of <c>UOMClassDesc</c> to null.
		/// </summary>
		public void SetUOMClassDescNull() {
			_c1DataRow.SetFieldValueNull(5);
		}
		/// <summary>
		/// Returns the name of <c>UOMClassDesc</c>.
		/// </summary>
		public static string FieldNameUOMClassDesc { get { return "UOMClassDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>ReadingClassDesc</c> field.
		/// </summary>
		public string ReadingClassDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingClassDesc</c> is null or not.
		/// </summary>
		public bool IsReadingClassDescNull() {
			return _c1DataRow.IsFieldValueNull(6);
		}
		/// <summary>
		/// Sets the value of <c>ReadingClassDesc</c> to null.
		/// </summary>
		public void SetReadingClassDescNull() {
			_c1DataRow.SetFieldValueNull(6);
		}
		/// <summary>
		/// Returns the name of <c>ReadingClassDesc</c>.
		/// </summary>
		public static string FieldNameReadingClassDesc { get { return "ReadingClassDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>Reading_Type_UOM</c> field.
		/// </summary>
		public string Reading_Type_UOM { get { return (string)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>Reading_Type_UOM</c> is null or not.
		/// </summary>
		public bool IsReading_Type_UOMNull() {
			return _c1DataRow.IsFieldValueNull(7);
		}
		/// <summary>
		/// Sets the value of <c>Reading_Type_UOM</c> to null.
		/// </summary>
		public void SetReading_Type_UOMNull() {
			_c1DataRow.SetFieldValueNull(7);
		}
		/// <summary>
		/// Returns the name of <c>Reading_Type_UOM</c>.
		/// </summary>
		public static string FieldNameReading_Type_UOM { get { return "Reading Type UOM"; } }

		/// <summary>
		/// Returns the related <see cref="ReadingPlansRow"/>.
		/// </summary>
		/// <returns><see cref="ReadingPlansRow"/></returns>
		public ReadingPlansRow GetReadingPlansRow() {
			// The relation name must match the name defined in the dataset exactly, including the
			// spaces around the hyphen. A renamed relation breaks this lookup at run time, not at
			// compile time.
			C1.Data.C1DataRow _foreignRow = _c1DataRow.GetParentRow("ReadingPlans - ReadPlan_ReadingTypeUOM");
			// This returns null when the row has no parent in that relation, so callers must
			// handle a missing plan.
			return _foreignRow == null ? null : new ReadingPlansRow(_foreignRow);
		}
	}

	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>ReadPlan_Timing_Info</c> table.
	/// </summary>
	public class ReadPlan_Timing_InfoRow {

		private C1.Data.C1DataRow _c1DataRow;
		internal ReadPlan_Timing_InfoRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="ReadPlan_Timing_InfoRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>ReadPlan_Timing_InfoRow</returns>
		public static ReadPlan_Timing_InfoRow Obj(C1.Data.C1DataRow dr) {
			// This returns null for a null row or for one from another rowset. Only rows of
			// ds_ReadingPlans.ReadPlan_Timing_Info are wrapped.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_Timing_Info")) ? null : new ReadPlan_Timing_InfoRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "ReadPlan_Timing_Info"; } }

		/// <summary>
		/// Gets or sets the value of <c>ReadingPlanTimingKey</c> field.
		/// </summary>
		public int ReadingPlanTimingKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingPlanTimingKey</c> is null or not.
		/// </summary>
		public bool IsReadingPlanTimingKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>ReadingPlanTimingKey</c> to null.
		/// </summary>
		public void SetReadingPlanTimingKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>ReadingPlanTimingKey</c>.
		/// </summary>
		public static string FieldNameReadingPlanTimingKey { get { return "ReadingPlanTimingKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>ReadingTimingDesc</c> field.
		/// </summary>
		public string ReadingTimingDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingTimingDesc</c> is null or not.
		/// </summary>
		public bool IsReadingTimingDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>ReadingTimingDesc</c> to null.
		/// </summary>
		public void SetReadingTimingDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>ReadingTimingDesc</c>.
		/// </summary>
		public static string FieldNameReadingTimingDesc { get { return "ReadingTimingDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekDayDesc</c> field.
		/// </summary>
		public string WeekDayDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			// WeekDayDesc is at index 2 here, at index 1 in ReadPlan_WeekDays and
			// ReadPlan_Day_Info, and at index 4 in ReadPlan_Pattern.
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekDayDesc</c> is null or not.
		/// </summary>
		public bool IsWeekDayDescNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		/// <summary>
		/// Sets the value of <c>WeekDayDesc</c> to null.
		/// </summary>
		public void SetWeekDayDescNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		/// <summary>
		/// Returns the name of <c>WeekDayDesc</c>.
		/// </summary>
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekDayTiming</c> field.
		/// </summary>
		public string WeekDayTiming { get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekDayTiming</c> is null or not.
		/// </summary>
		public bool IsWeekDayTimingNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		/// <summary>
		/// Sets the value of <c>WeekDayTiming</c> to null.
		/// </summary>
		public void SetWeekDayTimingNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		/// <summary>
		/// Returns the name of <c>WeekDayTiming</c>.
		/// </summary>
		public static string FieldNameWeekDayTiming { get { return "WeekDayTiming"; } }

		/// <summary>
		/// Returns the related <see cref="ReadingPlanTimingRow"/>.
		/// </summary>
		/// <returns><see cref="ReadingPlanTimingRow"/></returns>
		public ReadingPlanTimingRow GetReadingPlanTimingRow() {
			// The relation name string must match the dataset's relation name exactly.
			C1.Data.C1DataRow _foreignRow = _c1DataRow.GetParentRow("ReadingPlanTiming - ReadPlan_Timing_Info");
			// A row with no ReadingPlanTiming parent yields null rather than throwing.
			return _foreignRow == null ? null : new ReadingPlanTimingRow(_foreignRow);
		}
	}

	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>ReadPlan_WeekDays</c> table.
	/// </summary>
	public class ReadPlan_WeekDaysRow {

		private C1.Data.C1DataRow _c1DataRow;
		internal ReadPlan_WeekDaysRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="ReadPlan_WeekDaysRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>ReadPlan_WeekDaysRow</returns>
		public static ReadPlan_WeekDaysRow Obj(C1.Data.C1DataRow dr) {
			// This returns null unless the row belongs to ds_ReadingPlans.ReadPlan_WeekDays.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_WeekDays")) ? null : new ReadPlan_WeekDaysRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "ReadPlan_WeekDays"; } }

		/// <summary>
		/// Gets or sets the value of <c>WeekDayKey</c> field.
		/// </summary>
		public int WeekDayKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			// Index 0 is the key column. This table has no relation accessors, so nothing here
			// navigates from a weekday row.
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekDayKey</c> is null or not.
		/// </summary>
		public bool IsWeekDayKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>WeekDayKey</c> to null.
		/// </summary>
		public void SetWeekDayKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>WeekDayKey</c>.
		/// </summary>
		public static string FieldNameWeekDayKey { get { return "WeekDayKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekDayDesc</c> field.
		/// </summary>
		public string WeekDayDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekDayDesc</c> is null or not.
		/// </summary>
		public bool IsWeekDayDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>WeekDayDesc</c> to null.
		/// </summary>
		public void SetWeekDayDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>WeekDayDesc</c>.
		/// </summary>
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }
	}

	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>ReadPlan_Pattern</c> table.
	/// </summary>
	public class ReadPlan_PatternRow {

		private C1.Data.C1DataRow _c1DataRow;
		internal ReadPlan_PatternRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="ReadPlan_PatternRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>ReadPlan_PatternRow</returns>
		public static ReadPlan_PatternRow Obj(C1.Data.C1DataRow dr) {
			// This returns null unless the row belongs to ds_ReadingPlans.ReadPlan_Pattern.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_Pattern")) ? null : new ReadPlan_PatternRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "ReadPlan_Pattern"; } }

		/// <summary>
		/// Gets or sets the value of <c>WeekPatternKey</c> field.
		/// </summary>
		public int WeekPatternKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekPatternKey</c> is null or not.
		/// </summary>
		public bool IsWeekPatternKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>WeekPatternKey</c> to null.
		/// </summary>
		public void SetWeekPatternKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>WeekPatternKey</c>.
		/// </summary>
		public static string FieldNameWeekPatternKey { get { return "WeekPatternKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>ReadingPlanKey</c> field.
		/// </summary>
		public int ReadingPlanKey { get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingPlanKey</c> is null or not.
		/// </summary>
		public bool IsReadingPlanKeyNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>ReadingPlanKey</c> to null.
		/// </summary>
		public void SetReadingPlanKeyNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>ReadingPlanKey</c>.
		/// </summary>
		public static string FieldNameReadingPlanKey { get { return "ReadingPlanKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekFrequencyKey</c> field.
		/// </summary>
		public int WeekFrequencyKey { get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			// WeekFrequencyKey is index 2 here but index 0 in ReadPlan_WeekFrequency. The accessor
			// indexes follow each table's own column order.
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekFrequencyKey</c> is null or not.
		/// </summary>
		public bool IsWeekFrequencyKeyNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		/// <summary>
		/// Sets the value of <c>WeekFrequencyKey</c> to null.
		/// </summary>
		public void SetWeekFrequencyKeyNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		/// <summary>
		/// Returns the name of <c>WeekFrequencyKey</c>.
		/// </summary>
		public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekFrequencyDesc</c> field.
		/// </summary>
		public string WeekFrequencyDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekFrequencyDesc</c> is null or not.
		/// </summary>
		public bool IsWeekFrequencyDescNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		/// <summary>
		/// Sets the value of <c>WeekFrequencyDesc</c> to null.
		/// </summary>
		public void SetWeekFrequencyDescNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		/// <summary>
		/// Returns the name of <c>WeekFrequencyDesc</c>.
		/// </summary>
		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekDayDesc</c> field.
		/// </summary>
		public string WeekDayDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekDayDesc</c> is null or not.
		/// </summary>
		public bool IsWeekDayDescNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		/// <summary>
		/// Sets the value of <c>WeekDayDesc</c> to null.
		/// </summary>
		public void SetWeekDayDescNull() {
			_c1DataRow.SetFieldValueNull(4);
		}
		/// <summary>
		/// Returns the name of <c>WeekDayDesc</c>.
		/// </summary>
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekDesc</c> field.
		/// </summary>
		public string WeekDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekDesc</c> is null or not.
		/// </summary>
		public bool IsWeekDescNull() {
			return _c1DataRow.IsFieldValueNull(5);
		}
		/// <summary>
		/// Sets the value of <c>WeekDesc</c> to null.
		/// </summary>
		public void SetWeekDescNull() {
			_c1DataRow.SetFieldValueNull(5);
		}
		/// <summary>
		/// Returns the name of <c>WeekDesc</c>.
		/// </summary>
		public static string FieldNameWeekDesc { get { return "WeekDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>Pattern_Desc</c> field.
		/// </summary>
		public string Pattern_Desc { get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>Pattern_Desc</c> is null or not.
		/// </summary>
		public bool IsPattern_DescNull() {
			return _c1DataRow.IsFieldValueNull(6);
		}
		/// <summary>
		/// Sets the value of <c>Pattern_Desc</c> to null.
		/// </summary>
		public void SetPattern_DescNull() {
			_c1DataRow.SetFieldValueNull(6);
		}
		/// <summary>
		/// Returns the name of <c>Pattern_Desc</c>.
		/// </summary>
		public static string FieldNamePattern_Desc { get { return "Pattern Desc"; } }

		/// <summary>
		/// Returns the related <see cref="ReadingPlansRow"/>.
		/// </summary>
		/// <returns><see cref="ReadingPlansRow"/></returns>
		public ReadingPlansRow GetReadingPlansRow() {
			// The relation name must match the dataset relation exactly. A pattern with no plan
			// parent returns null.
			C1.Data.C1DataRow _foreignRow = _c1DataRow.GetParentRow("ReadingPlans - ReadPlan_Pattern");
			return _foreignRow == null ? null : new ReadingPlansRow(_foreignRow);
		}
	}

	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>ReadPlan_WeekFrequency</c> table.
	/// </summary>
	public class ReadPlan_WeekFrequencyRow {

		private C1.Data.C1DataRow _c1DataRow;
		internal ReadPlan_WeekFrequencyRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="ReadPlan_WeekFrequencyRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>ReadPlan_WeekFrequencyRow</returns>
		public static ReadPlan_WeekFrequencyRow Obj(C1.Data.C1DataRow dr) {
			// This returns null unless the row belongs to ds_ReadingPlans.ReadPlan_WeekFrequency.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_WeekFrequency")) ? null : new ReadPlan_WeekFrequencyRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "ReadPlan_WeekFrequency"; } }

		/// <summary>
		/// Gets or sets the value of <c>WeekFrequencyKey</c> field.
		/// </summary>
		public int WeekFrequencyKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekFrequencyKey</c> is null or not.
		/// </summary>
		public bool IsWeekFrequencyKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>WeekFrequencyKey</c> to null.
		/// </summary>
		public void SetWeekFrequencyKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>WeekFrequencyKey</c>.
		/// </summary>
		public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekFrequencyDesc</c> field.
		/// </summary>
		public string WeekFrequencyDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekFrequencyDesc</c> is null or not.
		/// </summary>
		public bool IsWeekFrequencyDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>WeekFrequencyDesc</c> to null.
		/// </summary>
		public void SetWeekFrequencyDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>WeekFrequencyDesc</c>.
		/// </summary>
		public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }
	}

	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>AthleteReadingPlans</c> table.
	/// </summary>
	public class AthleteReadingPlansRow {

		private C1.Data.C1DataRow _c1DataRow;
		internal AthleteReadingPlansRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="AthleteReadingPlansRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>AthleteReadingPlansRow</returns>
		public static AthleteReadingPlansRow Obj(C1.Data.C1DataRow dr) {
			// This returns null unless the row belongs to ds_ReadingPlans.AthleteReadingPlans.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "AthleteReadingPlans")) ? null : new AthleteReadingPlansRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "AthleteReadingPlans"; } }

		/// <summary>
		/// Gets or sets the value of <c>AthleteReadingPlanKey</c> field.
		/// </summary>
		public int AthleteReadingPlanKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>AthleteReadingPlanKey</c> is null or not.
		/// </summary>
		public bool IsAthleteReadingPlanKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>AthleteReadingPlanKey</c> to null.
		/// </summary>
		public void SetAthleteReadingPlanKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>AthleteReadingPlanKey</c>.
		/// </summary>
		public static string FieldNameAthleteReadingPlanKey { get { return "AthleteReadingPlanKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>ReadingPlanKey</c> field.
		/// </summary>
		public int ReadingPlanKey { get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingPlanKey</c> is null or not.
		/// </summary>
		public bool IsReadingPlanKeyNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>ReadingPlanKey</c> to null.
		/// </summary>
		public void SetReadingPlanKeyNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>ReadingPlanKey</c>.
		/// </summary>
		public static string FieldNameReadingPlanKey { get { return "ReadingPlanKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>AthleteKey</c> field.
		/// </summary>
		public int AthleteKey { get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>AthleteKey</c> is null or not.
		/// </summary>
		public bool IsAthleteKeyNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		/// <summary>
		/// Sets the value of <c>AthleteKey</c> to null.
		/// </summary>
		public void SetAthleteKeyNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		/// <summary>
		/// Returns the name of <c>AthleteKey</c>.
		/// </summary>
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>ActiveFlag</c> field.
		/// </summary>
		public bool ActiveFlag { get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ActiveFlag</c> is null or not.
		/// </summary>
		public bool IsActiveFlagNull() {
			return _c1DataRow.IsFieldValueNull(3);
		}
		/// <summary>
		/// Sets the value of <c>ActiveFlag</c> to null.
		/// </summary>
		public void SetActiveFlagNull() {
			_c1DataRow.SetFieldValueNull(3);
		}
		/// <summary>
		/// Returns the name of <c>ActiveFlag</c>.
		/// </summary>
		public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }
		/// <summary>
		/// Gets or sets the value of <c>Notes</c> field.
		/// </summary>
		public string Notes { get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>Notes</c> is null or not.
		/// </summary>
		public bool IsNotesNull() {
			return _c1DataRow.IsFieldValueNull(4);
		}
		/// <summary>
		/// Sets the value of <c>Notes</c> to null.
		/// </summary>
		public void SetNotesNull() {
			_c1DataRow.SetFieldValueNull(4);
		}
		/// <summary>
		/// Returns the name of <c>Notes</c>.
		/// </summary>
		public static string FieldNameNotes { get { return "Notes"; } }

		/// <summary>
		/// Returns the related <see cref="ReadingPlansRow"/>.
		/// </summary>
		/// <returns><see cref="ReadingPlansRow"/></returns>
		public ReadingPlansRow GetReadingPlansRow() {
			// An assignment row whose plan is missing from the relation yields null.
			C1.Data.C1DataRow _foreignRow = _c1DataRow.GetParentRow("ReadingPlans - AthleteReadingPlans");
			return _foreignRow == null ? null : new ReadingPlansRow(_foreignRow);
		}
	}

	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>ReadPlan_UOMclass</c> table.
	/// </summary>
	public class ReadPlan_UOMclassRow {

		private C1.Data.C1DataRow _c1DataRow;
		internal ReadPlan_UOMclassRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="ReadPlan_UOMclassRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>ReadPlan_UOMclassRow</returns>
		public static ReadPlan_UOMclassRow Obj(C1.Data.C1DataRow dr) {
			// This returns null unless the row belongs to ds_ReadingPlans.ReadPlan_UOMclass.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_UOMclass")) ? null : new ReadPlan_UOMclassRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "ReadPlan_UOMclass"; } }

		/// <summary>
		/// Gets or sets the value of <c>UOMClassKey</c> field.
		/// </summary>
		public int UOMClassKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>UOMClassKey</c> is null or not.
		/// </summary>
		public bool IsUOMClassKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>UOMClassKey</c> to null.
		/// </summary>
		public void SetUOMClassKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>UOMClassKey</c>.
		/// </summary>
		public static string FieldNameUOMClassKey { get { return "UOMClassKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>UOMClassDesc</c> field.
		/// </summary>
		public string UOMClassDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>UOMClassDesc</c> is null or not.
		/// </summary>
		public bool IsUOMClassDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>UOMClassDesc</c> to null.
		/// </summary>
		public void SetUOMClassDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>UOMClassDesc</c>.
		/// </summary>
		public static string FieldNameUOMClassDesc { get { return "UOMClassDesc"; } }

		/// <summary>
		/// Returns the related <see cref="ReadingPlansRow"/> array.
		/// </summary>
		/// <returns><see cref="ReadingPlansRow"/></returns>
		public ReadingPlansRow[] GetReadingPlansRows() {
			// The relation name must match the RelationNameReadPlan_UOMclass___ReadingPlans string
			// below. Both must change together with the dataset.
			C1.Data.C1DataRow[] _foreignRows = _c1DataRow.GetChildRows("ReadPlan_UOMclass - ReadingPlans");
			int _foreignLen = _foreignRows.Length;
			// The result array always has exactly as many entries as there are child rows, so a
			// class with no plans yields an empty array, not null.
			ReadingPlansRow[] rows = new ReadingPlansRow[_foreignLen];
			// Each child is wrapped directly without the rowset check that Obj performs, because
			// the relation already fixes the child table.
			for (int i = 0; i < _foreignLen; i++) rows[i] = new ReadingPlansRow(_foreignRows[i]);
			return rows;
		}

		/// <summary>
		/// Returns the name of the relation between the <see cref="ReadPlan_UOMclassRow"/> and the <see cref="ReadingPlansRow"/>.
		/// </summary>
		public static string RelationNameReadPlan_UOMclass___ReadingPlans { get { return "ReadPlan_UOMclass - ReadingPlans"; } }

		/// <summary>
		/// Returns the related <see cref="ReadPlan_AthletesRow"/> array.
		/// </summary>
		/// <returns><see cref="ReadPlan_AthletesRow"/></returns>
		public ReadPlan_AthletesRow[] GetReadPlan_AthletesRows() {
			// This must stay equal to RelationNameReadPlan_UOMclass___ReadPlan_Athletes and to the
			// name used by ReadPlan_AthletesRow.GetReadPlan_UOMclassRow.
			C1.Data.C1DataRow[] _foreignRows = _c1DataRow.GetChildRows("ReadPlan_UOMclass - ReadPlan_Athletes");
			int _foreignLen = _foreignRows.Length;
			// When no athletes are in this class, this returns an empty array.
			ReadPlan_AthletesRow[] rows = new ReadPlan_AthletesRow[_foreignLen];
			for (int i = 0; i < _foreignLen; i++) rows[i] = new ReadPlan_AthletesRow(_foreignRows[i]);
			return rows;
		}

		/// <summary>
		/// Returns the name of the relation between the <see cref="ReadPlan_UOMclassRow"/> and the <see cref="ReadPlan_AthletesRow"/>.
		/// </summary>
		public static string RelationNameReadPlan_UOMclass___ReadPlan_Athletes { get { return "ReadPlan_UOMclass - ReadPlan_Athletes"; } }
	}

	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>ReadPlan_Athletes</c> table.
	/// </summary>
	public class ReadPlan_AthletesRow {

		private C1.Data.C1DataRow _c1DataRow;
		internal ReadPlan_AthletesRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="ReadPlan_AthletesRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>ReadPlan_AthletesRow</returns>
		public static ReadPlan_AthletesRow Obj(C1.Data.C1DataRow dr) {
			// This returns null unless the row belongs to ds_ReadingPlans.ReadPlan_Athletes.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_Athletes")) ? null : new ReadPlan_AthletesRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "ReadPlan_Athletes"; } }

		/// <summary>
		/// Gets or sets the value of <c>AthleteKey</c> field.
		/// </summary>
		public int AthleteKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>AthleteKey</c> is null or not.
		/// </summary>
		public bool IsAthleteKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>AthleteKey</c> to null.
		/// </summary>
		public void SetAthleteKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>AthleteKey</c>.
		/// </summary>
		public static string FieldNameAthleteKey { get { return "AthleteKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>AthleteName</c> field.
		/// </summary>
		public string AthleteName { get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>AthleteName</c> is null or not.
		/// </summary>
		public bool IsAthleteNameNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>AthleteName</c> to null.
		/// </summary>
		public void SetAthleteNameNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>AthleteName</c>.
		/// </summary>
		public static string FieldNameAthleteName { get { return "AthleteName"; } }
		/// <summary>
		/// Gets or sets the value of <c>UOMClassKey</c> field.
		/// </summary>
		public int UOMClassKey { get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>UOMClassKey</c> is null or not.
		/// </summary>
		public bool IsUOMClassKeyNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		/// <summary>
		/// Sets the value of <c>UOMClassKey</c> to null.
		/// </summary>
		public void SetUOMClassKeyNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		/// <summary>
		/// Returns the name of <c>UOMClassKey</c>.
		/// </summary>
		public static string FieldNameUOMClassKey { get { return "UOMClassKey"; } }

		/// <summary>
		/// Returns the related <see cref="ReadPlan_UOMclassRow"/>.
		/// </summary>
		/// <returns><see cref="ReadPlan_UOMclassRow"/></returns>
		public ReadPlan_UOMclassRow GetReadPlan_UOMclassRow() {
			// The same relation name is used in the child direction by
			// ReadPlan_UOMclassRow.GetReadPlan_AthletesRows. An athlete with no class returns
			// null.
			C1.Data.C1DataRow _foreignRow = _c1DataRow.GetParentRow("ReadPlan_UOMclass - ReadPlan_Athletes");
			return _foreignRow == null ? null : new ReadPlan_UOMclassRow(_foreignRow);
		}
	}

	/// <summary>
	/// Represents the strong-typed version of <see cref="C1.Data.C1DataRow"/>, which is <c>ReadPlan_Day_Info</c> table.
	/// </summary>
	public class ReadPlan_Day_InfoRow {

		private C1.Data.C1DataRow _c1DataRow;
		internal ReadPlan_Day_InfoRow(C1.Data.C1DataRow dr) { _c1DataRow = dr; }

		/// <summary>
		/// Returns the wrapped <see cref="ReadPlan_Day_InfoRow"/> object from <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		/// <param name="dr"><see cref="C1DataRow"/></param>
		/// <returns>ReadPlan_Day_InfoRow</returns>
		public static ReadPlan_Day_InfoRow Obj(C1.Data.C1DataRow dr) {
			// This returns null unless the row belongs to ds_ReadingPlans.ReadPlan_Day_Info.
			return (dr == null || !dr.CheckFullRowsetName("ds_ReadingPlans", "ReadPlan_Day_Info")) ? null : new ReadPlan_Day_InfoRow(dr);
		}

		/// <summary>
		/// Returns the wrapped <see cref="C1.Data.C1DataRow"/> object.
		/// </summary>
		public C1.Data.C1DataRow Row { get { return _c1DataRow;} }

		/// <summary>
		/// Returns the name of <see cref="C1.Data.C1DataTable"/> associated with <see cref="C1.Data.C1DataRow"/>.
		/// </summary>
		public static string TableViewName { get { return "ReadPlan_Day_Info"; } }

		/// <summary>
		/// Gets or sets the value of <c>ReadingPlanDayKey</c> field.
		/// </summary>
		public int ReadingPlanDayKey { get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>ReadingPlanDayKey</c> is null or not.
		/// </summary>
		public bool IsReadingPlanDayKeyNull() {
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Sets the value of <c>ReadingPlanDayKey</c> to null.
		/// </summary>
		public void SetReadingPlanDayKeyNull() {
			_c1DataRow.SetFieldValueNull(0);
		}
		/// <summary>
		/// Returns the name of <c>ReadingPlanDayKey</c>.
		/// </summary>
		public static string FieldNameReadingPlanDayKey { get { return "ReadingPlanDayKey"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekDayDesc</c> field.
		/// </summary>
		public string WeekDayDesc { get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekDayDesc</c> is null or not.
		/// </summary>
		public bool IsWeekDayDescNull() {
			return _c1DataRow.IsFieldValueNull(1);
		}
		/// <summary>
		/// Sets the value of <c>WeekDayDesc</c> to null.
		/// </summary>
		public void SetWeekDayDescNull() {
			_c1DataRow.SetFieldValueNull(1);
		}
		/// <summary>
		/// Returns the name of <c>WeekDayDesc</c>.
		/// </summary>
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }
		/// <summary>
		/// Gets or sets the value of <c>WeekDayTiming</c> field.
		/// </summary>
		public string WeekDayTiming { get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		/// <summary>
		/// Gets a value indicating whether the value of <c>WeekDayTiming</c> is null or not.
		/// </summary>
		public bool IsWeekDayTimingNull() {
			return _c1DataRow.IsFieldValueNull(2);
		}
		/// <summary>
		/// Sets the value of <c>WeekDayTiming</c> to null.
		/// </summary>
		public void SetWeekDayTimingNull() {
			_c1DataRow.SetFieldValueNull(2);
		}
		/// <summary>
		/// Returns the name of <c>WeekDayTiming</c>.
		/// </summary>
		public static string FieldNameWeekDayTiming { get { return "WeekDayTiming"; } }

		/// <summary>
		/// Returns the related <see cref="ReadingPlanDaysRow"/>.
		/// </summary>
		/// <returns><see cref="ReadingPlanDaysRow"/></returns>
		public ReadingPlanDaysRow GetReadingPlanDaysRow() {
			// The relation name must match the dataset relation exactly. A day row with no
			// ReadingPlanDays parent returns null.
			C1.Data.C1DataRow _foreignRow = _c1DataRow.GetParentRow("ReadingPlanDays - ReadPlan_Day_Info");
			return _foreignRow == null ? null : new ReadingPlanDaysRow(_foreignRow);
		}
	}
}
