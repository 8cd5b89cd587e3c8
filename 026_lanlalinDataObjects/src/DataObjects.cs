using System;
using C1.Data;

namespace lanlalin.DataObjects {
	/// <summary>
	///A typed row wrapper for SportEvent_PlanInfo that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEvent_PlanInfoRow {
		/// <summary>
		/// All reads and writes go straight to this row. Nothing is cached in the wrapper, so
		/// several wrappers over one row always see the same values.
		/// </summary>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The wrapper checks nothing and keeps a reference to the row. Pass only a row from
		/// SportEvent_PlanInfo, or the fixed column indexes below will read another rowset's
		/// columns. Use Obj when the rowset is not known.
		/// </summary>
		internal SportEvent_PlanInfoRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEvent_PlanInfoRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEvent_PlanInfoRow.Obj(row).Field instead of 
		///((SportEvent_PlanInfoRow) row).Field.
		///</summary>
		public static SportEvent_PlanInfoRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			// A null row gives a null wrapper, so Obj can be chained on a lookup that may find
			// nothing without a separate guard.
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			// The constructor does not check the rowset, so this check is what keeps a row from
			// another rowset out of the typed wrapper. A row from any other rowset gives null, not
			// an exception, so callers must null-check the result like a failed "as" cast.
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEvent_PlanInfo")) return new SportEvent_PlanInfoRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			// This returns the very row the wrapper writes to. Changes made through it, including
			// Delete, are seen by this wrapper and every other wrapper over the same row.
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEvent_PlanInfo"; }}

		/// <summary>
		///Property SportEventKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventKey can not contain null, so call IsSportEventKeyNull() before trying to fetch its value.
		///IsSportEventKeyNull or SetSportEventKeyNull are available - call SetSportEventKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventKey {
			// Columns are read by position, not name. Index 0 must stay SportEventKey in the
			// rowset's column order; reordering the columns breaks every accessor in this class
			// without a compile error.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column SportEventKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column SportEventKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameSportEventKey returns the exact name of the column.</summary>
		public static string FieldNameSportEventKey { get { return "SportEventKey"; }}

		/// <summary>
		///Property SportPlanTimingKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportPlanTimingKey can not contain null, so call IsSportPlanTimingKeyNull() before trying to fetch its value.
		///IsSportPlanTimingKeyNull or SetSportPlanTimingKeyNull are available - call SetSportPlanTimingKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportPlanTimingKey {
			// SportPlanTimingKey is at index 1 here but at index 0 in SportEvent_PlanTimingRow and
			// index 3 in SportEvent_TrainingPlanRow. The positions are per rowset and cannot be
			// shared between wrappers.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column SportPlanTimingKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column SportPlanTimingKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameSportPlanTimingKey returns the exact name of the column.</summary>
		public static string FieldNameSportPlanTimingKey { get { return "SportPlanTimingKey"; }}

		/// <summary>
		///Property UOMKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///UOMKey can not contain null, so call IsUOMKeyNull() before trying to fetch its value.
		///IsUOMKeyNull or SetUOMKeyNull are available - call SetUOMKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int UOMKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		///<summary>Returns true if column UOMKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsUOMKeyNull() { return _c1DataRow.IsFieldValueNull(2); }

		///<summary>Sets column UOMKey's value in this wrapped datarow to DBNull.</summary>
		public void SetUOMKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		///<summary>Static method FieldNameUOMKey returns the exact name of the column.</summary>
		public static string FieldNameUOMKey { get { return "UOMKey"; }}

		/// <summary>
		///Property UOMDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///UOMDesc can not contain null, so call IsUOMDescNull() before trying to fetch its value.
		///IsUOMDescNull or SetUOMDescNull are available - call SetUOMDescNull
		///rather than assigning null to this property.
		///</summary>
		public string UOMDesc {
			// UOMDesc is at index 3 here but at index 1 in SportEvent_UOMRow. Copying an accessor
			// from one wrapper to another must also change the index.
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		///<summary>Returns true if column UOMDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsUOMDescNull() { return _c1DataRow.IsFieldValueNull(3); }

		///<summary>Sets column UOMDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetUOMDescNull() { _c1DataRow.SetFieldValueNull(3); }

		///<summary>Static method FieldNameUOMDesc returns the exact name of the column.</summary>
		public static string FieldNameUOMDesc { get { return "UOMDesc"; }}

		/// <summary>
		///Property Distance_UOM gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///Distance_UOM can not contain null, so call IsDistance_UOMNull() before trying to fetch its value.
		///IsDistance_UOMNull or SetDistance_UOMNull are available - call SetDistance_UOMNull
		///rather than assigning null to this property.
		///</summary>
		public string Distance_UOM {
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		///<summary>Returns true if column Distance_UOM's value in this wrapped datarow is DBNull.</summary>
		public bool IsDistance_UOMNull() { return _c1DataRow.IsFieldValueNull(4); }

		///<summary>Sets column Distance_UOM's value in this wrapped datarow to DBNull.</summary>
		public void SetDistance_UOMNull() { _c1DataRow.SetFieldValueNull(4); }

		///<summary>Static method FieldNameDistance_UOM returns the exact name of the column.</summary>
		public static string FieldNameDistance_UOM { get { return "Distance UOM"; }}


		///<summary>Queries the database for the row that is the master of this row.<br/>
		///I typically name this queryable property identically with the name of the master rowset I am querying.</summary>
		public SportEventsRow GetSportEventsRow() {
			// The relation is found by its exact "Master - Detail" name string. Renaming either
			// rowset or the relation in the schema makes this lookup fail with no compile error.
			// When there is no master row, the method returns null rather than an empty wrapper.
			C1DataRow masterRow = _c1DataRow.GetParentRow("SportEvents - SportEvent_PlanInfo");
			if (masterRow == null) return null;
			else return new SportEventsRow(masterRow);
		}




	} // class SportEvent_PlanInfoRow

	/// <summary>
	///A typed row wrapper for SportEvent_PlanTiming that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEvent_PlanTimingRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The row must belong to SportEvent_PlanTiming. Nothing here checks that; Obj does.
		/// </summary>
		internal SportEvent_PlanTimingRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEvent_PlanTimingRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEvent_PlanTimingRow.Obj(row).Field instead of 
		///((SportEvent_PlanTimingRow) row).Field.
		///</summary>
		public static SportEvent_PlanTimingRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEvent_PlanTiming")) return new SportEvent_PlanTimingRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEvent_PlanTiming"; }}

		/// <summary>
		///Property SportPlanTimingKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportPlanTimingKey can not contain null, so call IsSportPlanTimingKeyNull() before trying to fetch its value.
		///IsSportPlanTimingKeyNull or SetSportPlanTimingKeyNull are available - call SetSportPlanTimingKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportPlanTimingKey {
			// Index 0 is SportPlanTimingKey in this rowset. The other wrappers store the same key
			// at other positions.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column SportPlanTimingKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column SportPlanTimingKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameSportPlanTimingKey returns the exact name of the column.</summary>
		public static string FieldNameSportPlanTimingKey { get { return "SportPlanTimingKey"; }}

		/// <summary>
		///Property DayNbr gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///DayNbr can not contain null, so call IsDayNbrNull() before trying to fetch its value.
		///IsDayNbrNull or SetDayNbrNull are available - call SetDayNbrNull
		///rather than assigning null to this property.
		///</summary>
		public int DayNbr {
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column DayNbr's value in this wrapped datarow is DBNull.</summary>
		public bool IsDayNbrNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column DayNbr's value in this wrapped datarow to DBNull.</summary>
		public void SetDayNbrNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameDayNbr returns the exact name of the column.</summary>
		public static string FieldNameDayNbr { get { return "DayNbr"; }}

		/// <summary>
		///Property SportPlanName gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///SportPlanName can not contain null, so call IsSportPlanNameNull() before trying to fetch its value.
		///IsSportPlanNameNull or SetSportPlanNameNull are available - call SetSportPlanNameNull
		///rather than assigning null to this property.
		///</summary>
		public string SportPlanName {
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		///<summary>Returns true if column SportPlanName's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportPlanNameNull() { return _c1DataRow.IsFieldValueNull(2); }

		///<summary>Sets column SportPlanName's value in this wrapped datarow to DBNull.</summary>
		public void SetSportPlanNameNull() { _c1DataRow.SetFieldValueNull(2); }

		///<summary>Static method FieldNameSportPlanName returns the exact name of the column.</summary>
		public static string FieldNameSportPlanName { get { return "SportPlanName"; }}

		/// <summary>
		///Property DayTimingDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///DayTimingDesc can not contain null, so call IsDayTimingDescNull() before trying to fetch its value.
		///IsDayTimingDescNull or SetDayTimingDescNull are available - call SetDayTimingDescNull
		///rather than assigning null to this property.
		///</summary>
		public string DayTimingDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		///<summary>Returns true if column DayTimingDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsDayTimingDescNull() { return _c1DataRow.IsFieldValueNull(3); }

		///<summary>Sets column DayTimingDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetDayTimingDescNull() { _c1DataRow.SetFieldValueNull(3); }

		///<summary>Static method FieldNameDayTimingDesc returns the exact name of the column.</summary>
		public static string FieldNameDayTimingDesc { get { return "DayTimingDesc"; }}

		/// <summary>
		///Property Plan_Timing gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///Plan_Timing can not contain null, so call IsPlan_TimingNull() before trying to fetch its value.
		///IsPlan_TimingNull or SetPlan_TimingNull are available - call SetPlan_TimingNull
		///rather than assigning null to this property.
		///</summary>
		public string Plan_Timing {
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		///<summary>Returns true if column Plan_Timing's value in this wrapped datarow is DBNull.</summary>
		public bool IsPlan_TimingNull() { return _c1DataRow.IsFieldValueNull(4); }

		///<summary>Sets column Plan_Timing's value in this wrapped datarow to DBNull.</summary>
		public void SetPlan_TimingNull() { _c1DataRow.SetFieldValueNull(4); }

		///<summary>Static method FieldNamePlan_Timing returns the exact name of the column.</summary>
		public static string FieldNamePlan_Timing { get { return "Plan Timing"; }}

		/// <summary>
		///Property SportDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///SportDesc can not contain null, so call IsSportDescNull() before trying to fetch its value.
		///IsSportDescNull or SetSportDescNull are available - call SetSportDescNull
		///rather than assigning null to this property.
		///</summary>
		public string SportDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		///<summary>Returns true if column SportDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportDescNull() { return _c1DataRow.IsFieldValueNull(5); }

		///<summary>Sets column SportDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetSportDescNull() { _c1DataRow.SetFieldValueNull(5); }

		///<summary>Static method FieldNameSportDesc returns the exact name of the column.</summary>
		public static string FieldNameSportDesc { get { return "SportDesc"; }}

		/// <summary>
		///Property WeekDayDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///WeekDayDesc can not contain null, so call IsWeekDayDescNull() before trying to fetch its value.
		///IsWeekDayDescNull or SetWeekDayDescNull are available - call SetWeekDayDescNull
		///rather than assigning null to this property.
		///</summary>
		public string WeekDayDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		///<summary>Returns true if column WeekDayDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsWeekDayDescNull() { return _c1DataRow.IsFieldValueNull(6); }

		///<summary>Sets column WeekDayDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetWeekDayDescNull() { _c1DataRow.SetFieldValueNull(6); }

		///<summary>Static method FieldNameWeekDayDesc returns the exact name of the column.</summary>
		public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; }}

		/// <summary>
		///Property WeekDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///WeekDesc can not contain null, so call IsWeekDescNull() before trying to fetch its value.
		///IsWeekDescNull or SetWeekDescNull are available - call SetWeekDescNull
		///rather than assigning null to this property.
		///</summary>
		public string WeekDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

		///<summary>Returns true if column WeekDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsWeekDescNull() { return _c1DataRow.IsFieldValueNull(7); }

		///<summary>Sets column WeekDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetWeekDescNull() { _c1DataRow.SetFieldValueNull(7); }

		///<summary>Static method FieldNameWeekDesc returns the exact name of the column.</summary>
		public static string FieldNameWeekDesc { get { return "WeekDesc"; }}

		/// <summary>
		///Property TestGroupSubjectKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///TestGroupSubjectKey can not contain null, so call IsTestGroupSubjectKeyNull() before trying to fetch its value.
		///IsTestGroupSubjectKeyNull or SetTestGroupSubjectKeyNull are available - call SetTestGroupSubjectKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int TestGroupSubjectKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}

		///<summary>Returns true if column TestGroupSubjectKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsTestGroupSubjectKeyNull() { return _c1DataRow.IsFieldValueNull(8); }

		///<summary>Sets column TestGroupSubjectKey's value in this wrapped datarow to DBNull.</summary>
		public void SetTestGroupSubjectKeyNull() { _c1DataRow.SetFieldValueNull(8); }

		///<summary>Static method FieldNameTestGroupSubjectKey returns the exact name of the column.</summary>
		public static string FieldNameTestGroupSubjectKey { get { return "TestGroupSubjectKey"; }}


		///<summary>Queries the database for the row that is the master of this row.<br/>
		///I typically name this queryable property identically with the name of the master rowset I am querying.</summary>
		public SportEvent_Athlete_InfoRow GetSportEvent_Athlete_InfoRow() {
			// The master here is SportEvent_Athlete_Info, not SportEvents as in the other plan
			// wrappers. Follow this relation name exactly. The method returns null when the row
			// has no master.
			C1DataRow masterRow = _c1DataRow.GetParentRow("SportEvent_Athlete_Info - SportEvent_PlanTiming");
			if (masterRow == null) return null;
			else return new SportEvent_Athlete_InfoRow(masterRow);
		}




	} // class SportEvent_PlanTimingRow

	/// <summary>
	///A typed row wrapper for SportEvent_status that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEvent_statusRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The row must belong to SportEvent_status. Use Obj when that is not known.
		/// </summary>
		internal SportEvent_statusRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEvent_statusRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEvent_statusRow.Obj(row).Field instead of 
		///((SportEvent_statusRow) row).Field.
		///</summary>
		public static SportEvent_statusRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEvent_status")) return new SportEvent_statusRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEvent_status"; }}

		/// <summary>
		///Property EvenStatusKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///EvenStatusKey can not contain null, so call IsEvenStatusKeyNull() before trying to fetch its value.
		///IsEvenStatusKeyNull or SetEvenStatusKeyNull are available - call SetEvenStatusKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int EvenStatusKey {
			// The property and column are both spelled EvenStatusKey, without the t. Filters and
			// bindings by name must use this spelling, not EventStatusKey.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column EvenStatusKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsEvenStatusKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column EvenStatusKey's value in this wrapped datarow to DBNull.</summary>
		public void SetEvenStatusKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameEvenStatusKey returns the exact name of the column.</summary>
		public static string FieldNameEvenStatusKey { get { return "EvenStatusKey"; }}

		/// <summary>
		///Property EventStatusDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///EventStatusDesc can not contain null, so call IsEventStatusDescNull() before trying to fetch its value.
		///IsEventStatusDescNull or SetEventStatusDescNull are available - call SetEventStatusDescNull
		///rather than assigning null to this property.
		///</summary>
		public string EventStatusDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column EventStatusDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsEventStatusDescNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column EventStatusDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetEventStatusDescNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameEventStatusDesc returns the exact name of the column.</summary>
		public static string FieldNameEventStatusDesc { get { return "EventStatusDesc"; }}


	} // class SportEvent_statusRow

	/// <summary>
	///A typed row wrapper for SportEvent_TrainingPlan that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEvent_TrainingPlanRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The row must belong to SportEvent_TrainingPlan. Nothing here checks that.
		/// </summary>
		internal SportEvent_TrainingPlanRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEvent_TrainingPlanRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEvent_TrainingPlanRow.Obj(row).Field instead of 
		///((SportEvent_TrainingPlanRow) row).Field.
		///</summary>
		public static SportEvent_TrainingPlanRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEvent_TrainingPlan")) return new SportEvent_TrainingPlanRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEvent_TrainingPlan"; }}

		/// <summary>
		///Property SportEventKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventKey can not contain null, so call IsSportEventKeyNull() before trying to fetch its value.
		///IsSportEventKeyNull or SetSportEventKeyNull are available - call SetSportEventKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column SportEventKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column SportEventKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameSportEventKey returns the exact name of the column.</summary>
		public static string FieldNameSportEventKey { get { return "SportEventKey"; }}

		/// <summary>
		///Property TrainingUnitName gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///TrainingUnitName can not contain null, so call IsTrainingUnitNameNull() before trying to fetch its value.
		///IsTrainingUnitNameNull or SetTrainingUnitNameNull are available - call SetTrainingUnitNameNull
		///rather than assigning null to this property.
		///</summary>
		public string TrainingUnitName {
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column TrainingUnitName's value in this wrapped datarow is DBNull.</summary>
		public bool IsTrainingUnitNameNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column TrainingUnitName's value in this wrapped datarow to DBNull.</summary>
		public void SetTrainingUnitNameNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameTrainingUnitName returns the exact name of the column.</summary>
		public static string FieldNameTrainingUnitName { get { return "TrainingUnitName"; }}

		/// <summary>
		///Property SportPlanTrainingKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportPlanTrainingKey can not contain null, so call IsSportPlanTrainingKeyNull() before trying to fetch its value.
		///IsSportPlanTrainingKeyNull or SetSportPlanTrainingKeyNull are available - call SetSportPlanTrainingKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportPlanTrainingKey {
			// SportPlanTrainingKey at index 2 and SportPlanTimingKey at index 3 have similar
			// names. Keep the indexes matched to the right property.
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		///<summary>Returns true if column SportPlanTrainingKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportPlanTrainingKeyNull() { return _c1DataRow.IsFieldValueNull(2); }

		///<summary>Sets column SportPlanTrainingKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportPlanTrainingKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		///<summary>Static method FieldNameSportPlanTrainingKey returns the exact name of the column.</summary>
		public static string FieldNameSportPlanTrainingKey { get { return "SportPlanTrainingKey"; }}

		/// <summary>
		///Property SportPlanTimingKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportPlanTimingKey can not contain null, so call IsSportPlanTimingKeyNull() before trying to fetch its value.
		///IsSportPlanTimingKeyNull or SetSportPlanTimingKeyNull are available - call SetSportPlanTimingKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportPlanTimingKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		///<summary>Returns true if column SportPlanTimingKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportPlanTimingKeyNull() { return _c1DataRow.IsFieldValueNull(3); }

		///<summary>Sets column SportPlanTimingKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportPlanTimingKeyNull() { _c1DataRow.SetFieldValueNull(3); }

		///<summary>Static method FieldNameSportPlanTimingKey returns the exact name of the column.</summary>
		public static string FieldNameSportPlanTimingKey { get { return "SportPlanTimingKey"; }}

		/// <summary>
		///Property SportPlanName gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///SportPlanName can not contain null, so call IsSportPlanNameNull() before trying to fetch its value.
		///IsSportPlanNameNull or SetSportPlanNameNull are available - call SetSportPlanNameNull
		///rather than assigning null to this property.
		///</summary>
		public string SportPlanName {
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		///<summary>Returns true if column SportPlanName's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportPlanNameNull() { return _c1DataRow.IsFieldValueNull(4); }

		///<summary>Sets column SportPlanName's value in this wrapped datarow to DBNull.</summary>
		public void SetSportPlanNameNull() { _c1DataRow.SetFieldValueNull(4); }

		///<summary>Static method FieldNameSportPlanName returns the exact name of the column.</summary>
		public static string FieldNameSportPlanName { get { return "SportPlanName"; }}

		/// <summary>
		///Property SportDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///SportDesc can not contain null, so call IsSportDescNull() before trying to fetch its value.
		///IsSportDescNull or SetSportDescNull are available - call SetSportDescNull
		///rather than assigning null to this property.
		///</summary>
		public string SportDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		///<summary>Returns true if column SportDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportDescNull() { return _c1DataRow.IsFieldValueNull(5); }

		///<summary>Sets column SportDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetSportDescNull() { _c1DataRow.SetFieldValueNull(5); }

		///<summary>Static method FieldNameSportDesc returns the exact name of the column.</summary>
		public static string FieldNameSportDesc { get { return "SportDesc"; }}


		///<summary>Queries the database for the row that is the master of this row.<br/>
		///I typically name this queryable property identically with the name of the master rowset I am querying.</summary>
		public SportEventsRow GetSportEventsRow() {
			// The relation name is specific to this rowset, "SportEvents -
			// SportEvent_TrainingPlan". Each detail rowset of SportEvents has its own relation
			// string. The method returns null when there is no master.
			C1DataRow masterRow = _c1DataRow.GetParentRow("SportEvents - SportEvent_TrainingPlan");
			if (masterRow == null) return null;
			else return new SportEventsRow(masterRow);
		}




	} // class SportEvent_TrainingPlanRow

	/// <summary>
	///A typed row wrapper for SportEvent_Types that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEvent_TypesRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The row must belong to SportEvent_Types. Use Obj when unsure.
		/// </summary>
		internal SportEvent_TypesRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEvent_TypesRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEvent_TypesRow.Obj(row).Field instead of 
		///((SportEvent_TypesRow) row).Field.
		///</summary>
		public static SportEvent_TypesRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEvent_Types")) return new SportEvent_TypesRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEvent_Types"; }}

		/// <summary>
		///Property SportEventTypeKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventTypeKey can not contain null, so call IsSportEventTypeKeyNull() before trying to fetch its value.
		///IsSportEventTypeKeyNull or SetSportEventTypeKeyNull are available - call SetSportEventTypeKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventTypeKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column SportEventTypeKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventTypeKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column SportEventTypeKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventTypeKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameSportEventTypeKey returns the exact name of the column.</summary>
		public static string FieldNameSportEventTypeKey { get { return "SportEventTypeKey"; }}

		/// <summary>
		///Property SportEventTypeDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///SportEventTypeDesc can not contain null, so call IsSportEventTypeDescNull() before trying to fetch its value.
		///IsSportEventTypeDescNull or SetSportEventTypeDescNull are available - call SetSportEventTypeDescNull
		///rather than assigning null to this property.
		///</summary>
		public string SportEventTypeDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column SportEventTypeDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventTypeDescNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column SportEventTypeDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventTypeDescNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameSportEventTypeDesc returns the exact name of the column.</summary>
		public static string FieldNameSportEventTypeDesc { get { return "SportEventTypeDesc"; }}


	} // class SportEvent_TypesRow

	/// <summary>
	///A typed row wrapper for SportEvent_UOM that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEvent_UOMRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The row must belong to SportEvent_UOM. Use Obj when unsure.
		/// </summary>
		internal SportEvent_UOMRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEvent_UOMRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEvent_UOMRow.Obj(row).Field instead of 
		///((SportEvent_UOMRow) row).Field.
		///</summary>
		public static SportEvent_UOMRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEvent_UOM")) return new SportEvent_UOMRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEvent_UOM"; }}

		/// <summary>
		///Property UOMKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///UOMKey can not contain null, so call IsUOMKeyNull() before trying to fetch its value.
		///IsUOMKeyNull or SetUOMKeyNull are available - call SetUOMKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int UOMKey {
			// In this rowset UOMKey is at index 0. SportEvent_PlanInfoRow stores it at index 2.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column UOMKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsUOMKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column UOMKey's value in this wrapped datarow to DBNull.</summary>
		public void SetUOMKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameUOMKey returns the exact name of the column.</summary>
		public static string FieldNameUOMKey { get { return "UOMKey"; }}

		/// <summary>
		///Property UOMDesc gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///UOMDesc can not contain null, so call IsUOMDescNull() before trying to fetch its value.
		///IsUOMDescNull or SetUOMDescNull are available - call SetUOMDescNull
		///rather than assigning null to this property.
		///</summary>
		public string UOMDesc {
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column UOMDesc's value in this wrapped datarow is DBNull.</summary>
		public bool IsUOMDescNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column UOMDesc's value in this wrapped datarow to DBNull.</summary>
		public void SetUOMDescNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameUOMDesc returns the exact name of the column.</summary>
		public static string FieldNameUOMDesc { get { return "UOMDesc"; }}


	} // class SportEvent_UOMRow

	/// <summary>
	///A typed row wrapper for SportEventCircumstances that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEventCircumstancesRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The row must belong to SportEventCircumstances. Use Obj when unsure.
		/// </summary>
		internal SportEventCircumstancesRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEventCircumstancesRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEventCircumstancesRow.Obj(row).Field instead of 
		///((SportEventCircumstancesRow) row).Field.
		///</summary>
		public static SportEventCircumstancesRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEventCircumstances")) return new SportEventCircumstancesRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEventCircumstances"; }}

		/// <summary>
		///Property SportEventCircumstanceKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventCircumstanceKey can not contain null, so call IsSportEventCircumstanceKeyNull() before trying to fetch its value.
		///IsSportEventCircumstanceKeyNull or SetSportEventCircumstanceKeyNull are available - call SetSportEventCircumstanceKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventCircumstanceKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column SportEventCircumstanceKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventCircumstanceKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column SportEventCircumstanceKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventCircumstanceKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameSportEventCircumstanceKey returns the exact name of the column.</summary>
		public static string FieldNameSportEventCircumstanceKey { get { return "SportEventCircumstanceKey"; }}

		/// <summary>
		///Property SportEventkey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventkey can not contain null, so call IsSportEventkeyNull() before trying to fetch its value.
		///IsSportEventkeyNull or SetSportEventkeyNull are available - call SetSportEventkeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventkey {
			// The property and column are spelled SportEventkey with a lower-case k. The other
			// wrappers use SportEventKey. Name-based lookups in this rowset must match this
			// spelling.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column SportEventkey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventkeyNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column SportEventkey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventkeyNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameSportEventkey returns the exact name of the column.</summary>
		public static string FieldNameSportEventkey { get { return "SportEventkey"; }}

		/// <summary>
		///Property CircumstanceKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///CircumstanceKey can not contain null, so call IsCircumstanceKeyNull() before trying to fetch its value.
		///IsCircumstanceKeyNull or SetCircumstanceKeyNull are available - call SetCircumstanceKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int CircumstanceKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		///<summary>Returns true if column CircumstanceKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsCircumstanceKeyNull() { return _c1DataRow.IsFieldValueNull(2); }

		///<summary>Sets column CircumstanceKey's value in this wrapped datarow to DBNull.</summary>
		public void SetCircumstanceKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		///<summary>Static method FieldNameCircumstanceKey returns the exact name of the column.</summary>
		public static string FieldNameCircumstanceKey { get { return "CircumstanceKey"; }}

		/// <summary>
		///Property Notes gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///Notes can not contain null, so call IsNotesNull() before trying to fetch its value.
		///IsNotesNull or SetNotesNull are available - call SetNotesNull
		///rather than assigning null to this property.
		///</summary>
		public string Notes {
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		///<summary>Returns true if column Notes's value in this wrapped datarow is DBNull.</summary>
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(3); }

		///<summary>Sets column Notes's value in this wrapped datarow to DBNull.</summary>
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(3); }

		///<summary>Static method FieldNameNotes returns the exact name of the column.</summary>
		public static string FieldNameNotes { get { return "Notes"; }}



		///<summary>Queries the database for the row that is the master of this row.<br/>
		///I typically name this queryable property identically with the name of the master rowset I am querying.</summary>
		public CircumstancesRow GetCircumstancesRow() {
			// The method returns null when the row has no Circumstances master. Callers must check
			// before reading fields.
			C1DataRow masterRow = _c1DataRow.GetParentRow("Circumstances - SportEventCircumstances");
			if (masterRow == null) return null;
			else return new CircumstancesRow(masterRow);
		}


		///<summary>Static method RelationNameSportEventCircumstances___SportEventCircumstanceScores returns the exact name of the relation.</summary>
		public static string RelationNameSportEventCircumstances___SportEventCircumstanceScores { get { return "SportEventCircumstances - SportEventCircumstanceScores"; }}

		///<summary>Queries the database for the rows that are detail rows of this current row.<br/>
		///I typically name this queryable property identically with the name of the detail rowset I am querying.</summary>
		public SportEventCircumstanceScoresRow[] GetSportEventCircumstanceScoresRows() {
			// This relation string must match the one in
			// SportEventCircumstanceScoresRow.GetSportEventCircumstancesRow and the RelationName
			// property above. The three copies are separate literals and must be changed together.
			C1DataRow[] detailRows = _c1DataRow.GetChildRows("SportEventCircumstances - SportEventCircumstanceScores");
			// When there are no child rows this gives zero, and the method returns an empty array
			// rather than null, so callers can loop without a null check.
			int n = detailRows.Length;
			SportEventCircumstanceScoresRow[] detailRowWrappers = new SportEventCircumstanceScoresRow[n];
			// Each call wraps the child rows in new objects. Wrappers from two calls are not
			// reference-equal, even over the same rows.
			for (int i = 0; i < n; i++)
				detailRowWrappers[i] = new SportEventCircumstanceScoresRow(detailRows[i]);
			// The array length always equals the number of child rows, and the order is the order
			// GetChildRows returned.
			return detailRowWrappers;
		}

		///<summary>Static method RelationNameSportEventCircumstances___SportEvent_CircumScore returns the exact name of the relation.</summary>
		public static string RelationNameSportEventCircumstances___SportEvent_CircumScore { get { return "SportEventCircumstances - SportEvent_CircumScore"; }}

		///<summary>Queries the database for the rows that are detail rows of this current row.<br/>
		///I typically name this queryable property identically with the name of the detail rowset I am querying.</summary>
		public SportEvent_CircumScoreRow[] GetSportEvent_CircumScoreRows() {
			// This is the second child relation of this rowset. It is separate from the
			// SportEventCircumstanceScores one, and its rows are wrapped by a different type.
			C1DataRow[] detailRows = _c1DataRow.GetChildRows("SportEventCircumstances - SportEvent_CircumScore");
			// No children gives an empty array, never null.
			int n = detailRows.Length;
			SportEvent_CircumScoreRow[] detailRowWrappers = new SportEvent_CircumScoreRow[n];
			for (int i = 0; i < n; i++)
				detailRowWrappers[i] = new SportEvent_CircumScoreRow(detailRows[i]);
			// The array length always equals the number of child rows, and the order is the order
			// GetChildRows returned.
			return detailRowWrappers;
		}



		///<summary>Queries the database for the row that is the master of this row.<br/>
		///I typically name this queryable property identically with the name of the master rowset I am querying.</summary>
		public SportEventsRow GetSportEventsRow() {
			// This rowset has two masters: Circumstances above and SportEvents here. Each is
			// reached through its own relation name, and each can return null on its own.
			C1DataRow masterRow = _c1DataRow.GetParentRow("SportEvents - SportEventCircumstances");
			if (masterRow == null) return null;
			else return new SportEventsRow(masterRow);
		}




	} // class SportEventCircumstancesRow

	/// <summary>
	///A typed row wrapper for SportEventCircumstanceScores that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEventCircumstanceScoresRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The row must belong to SportEventCircumstanceScores. Use Obj when unsure.
		/// </summary>
		internal SportEventCircumstanceScoresRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEventCircumstanceScoresRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEventCircumstanceScoresRow.Obj(row).Field instead of 
		///((SportEventCircumstanceScoresRow) row).Field.
		///</summary>
		public static SportEventCircumstanceScoresRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEventCircumstanceScores")) return new SportEventCircumstanceScoresRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEventCircumstanceScores"; }}

		/// <summary>
		///Property SportEventCircumstanceScoreKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventCircumstanceScoreKey can not contain null, so call IsSportEventCircumstanceScoreKeyNull() before trying to fetch its value.
		///IsSportEventCircumstanceScoreKeyNull or SetSportEventCircumstanceScoreKeyNull are available - call SetSportEventCircumstanceScoreKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventCircumstanceScoreKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column SportEventCircumstanceScoreKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventCircumstanceScoreKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column SportEventCircumstanceScoreKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventCircumstanceScoreKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameSportEventCircumstanceScoreKey returns the exact name of the column.</summary>
		public static string FieldNameSportEventCircumstanceScoreKey { get { return "SportEventCircumstanceScoreKey"; }}

		/// <summary>
		///Property SportEventCircumstanceKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventCircumstanceKey can not contain null, so call IsSportEventCircumstanceKeyNull() before trying to fetch its value.
		///IsSportEventCircumstanceKeyNull or SetSportEventCircumstanceKeyNull are available - call SetSportEventCircumstanceKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventCircumstanceKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column SportEventCircumstanceKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventCircumstanceKeyNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column SportEventCircumstanceKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventCircumstanceKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameSportEventCircumstanceKey returns the exact name of the column.</summary>
		public static string FieldNameSportEventCircumstanceKey { get { return "SportEventCircumstanceKey"; }}

		/// <summary>
		///Property CircumstanceScoreKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///CircumstanceScoreKey can not contain null, so call IsCircumstanceScoreKeyNull() before trying to fetch its value.
		///IsCircumstanceScoreKeyNull or SetCircumstanceScoreKeyNull are available - call SetCircumstanceScoreKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int CircumstanceScoreKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		///<summary>Returns true if column CircumstanceScoreKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsCircumstanceScoreKeyNull() { return _c1DataRow.IsFieldValueNull(2); }

		///<summary>Sets column CircumstanceScoreKey's value in this wrapped datarow to DBNull.</summary>
		public void SetCircumstanceScoreKeyNull() { _c1DataRow.SetFieldValueNull(2); }

		///<summary>Static method FieldNameCircumstanceScoreKey returns the exact name of the column.</summary>
		public static string FieldNameCircumstanceScoreKey { get { return "CircumstanceScoreKey"; }}

		/// <summary>
		///Property Notes gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///Notes can not contain null, so call IsNotesNull() before trying to fetch its value.
		///IsNotesNull or SetNotesNull are available - call SetNotesNull
		///rather than assigning null to this property.
		///</summary>
		public string Notes {
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		///<summary>Returns true if column Notes's value in this wrapped datarow is DBNull.</summary>
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(3); }

		///<summary>Sets column Notes's value in this wrapped datarow to DBNull.</summary>
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(3); }

		///<summary>Static method FieldNameNotes returns the exact name of the column.</summary>
		public static string FieldNameNotes { get { return "Notes"; }}



		///<summary>Queries the database for the row that is the master of this row.<br/>
		///I typically name this queryable property identically with the name of the master rowset I am querying.</summary>
		public CircumstanceScoresRow GetCircumstanceScoresRow() {
			// The method returns null when the row has no CircumstanceScores master.
			C1DataRow masterRow = _c1DataRow.GetParentRow("CircumstanceScores - SportEventCircumstanceScores");
			if (masterRow == null) return null;
			else return new CircumstanceScoresRow(masterRow);
		}



		///<summary>Queries the database for the row that is the master of this row.<br/>
		///I typically name this queryable property identically with the name of the master rowset I am querying.</summary>
		public SportEventCircumstancesRow GetSportEventCircumstancesRow() {
			// This is the reverse of
			// SportEventCircumstancesRow.GetSportEventCircumstanceScoresRows and uses the same
			// relation string. Renaming it in one place breaks navigation in one direction only.
			C1DataRow masterRow = _c1DataRow.GetParentRow("SportEventCircumstances - SportEventCircumstanceScores");
			if (masterRow == null) return null;
			else return new SportEventCircumstancesRow(masterRow);
		}




	} // class SportEventCircumstanceScoresRow

	/// <summary>
	///A typed row wrapper for SportEventImages that lets you refer to
	///each column by its correct type and name.
	///</summary>
	public class SportEventImagesRow {
		private C1DataRow _c1DataRow;

		/// <summary>
		/// The row must belong to SportEventImages. Use Obj when unsure.
		/// </summary>
		internal SportEventImagesRow(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			_c1DataRow = c1DataRow__EventHandlersAlreadySet;
		}

		/// <summary>
		///Static method SportEventImagesRow.Obj() is a shortcut for the cast operator.
		///It allows you to write DataObjects.SportEventImagesRow.Obj(row).Field instead of 
		///((SportEventImagesRow) row).Field.
		///</summary>
		public static SportEventImagesRow Obj(C1DataRow c1DataRow__EventHandlersAlreadySet) {
			if (c1DataRow__EventHandlersAlreadySet == null) return null;
			if (c1DataRow__EventHandlersAlreadySet.CheckFullRowsetName("", "SportEventImages")) return new SportEventImagesRow(c1DataRow__EventHandlersAlreadySet);
			else return null;
		}

		/// <summary>
		///Property Row provides access to the wrapped C1DataRow.
		///Call row.Row.Delete() if you want to delete this row.
		///Also, if you need to call C1DataRowSet methods or properties which are hidden 
		///due to more specialized methods in typed rows, type row.Row. for intellisense to guide you.
		///</summary>
		public C1DataRow Row {
			get {
				return _c1DataRow;
			}
		}

		/// <summary>
		///Static method TableName returns the name of the rowset that this row wraps.
		///In case you ship your app with localized rowset names, call the queryable's
		///TableNameLocalized property to fetch the localized table name word.
		///</summary>
		public static string TableName { get { return "SportEventImages"; }}

		/// <summary>
		///Property SportEventImageKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventImageKey can not contain null, so call IsSportEventImageKeyNull() before trying to fetch its value.
		///IsSportEventImageKeyNull or SetSportEventImageKeyNull are available - call SetSportEventImageKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventImageKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		///<summary>Returns true if column SportEventImageKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventImageKeyNull() { return _c1DataRow.IsFieldValueNull(0); }

		///<summary>Sets column SportEventImageKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventImageKeyNull() { _c1DataRow.SetFieldValueNull(0); }

		///<summary>Static method FieldNameSportEventImageKey returns the exact name of the column.</summary>
		public static string FieldNameSportEventImageKey { get { return "SportEventImageKey"; }}

		/// <summary>
		///Property SportEventKey gives access to the column by the same name.
		///It's of the C1.Data type Int32 and CLR type Int32.
		///SportEventKey can not contain null, so call IsSportEventKeyNull() before trying to fetch its value.
		///IsSportEventKeyNull or SetSportEventKeyNull are available - call SetSportEventKeyNull
		///rather than assigning null to this property.
		///</summary>
		public int SportEventKey {
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		///<summary>Returns true if column SportEventKey's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventKeyNull() { return _c1DataRow.IsFieldValueNull(1); }

		///<summary>Sets column SportEventKey's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventKeyNull() { _c1DataRow.SetFieldValueNull(1); }

		///<summary>Static method FieldNameSportEventKey returns the exact name of the column.</summary>
		public static string FieldNameSportEventKey { get { return "SportEventKey"; }}

		/// <summary>
		///Property SportEventImage gives access to the column by the same name.
		///It's of the C1.Data type Binary and CLR type Byte[].
		///SportEventImage can not contain null, so call IsSportEventImageNull() before trying to fetch its value.
		///IsSportEventImageNull or SetSportEventImageNull are available - call SetSportEventImageNull
		///rather than assigning null to this property.
		///</summary>
		public byte[] SportEventImage {
			// The getter returns the array held for the column and the setter stores the array
			// passed in. Treat both as shared with the row, and assign a new array rather than
			// editing one in place when the change must be recorded.
			get { return (byte[])_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		///<summary>Returns true if column SportEventImage's value in this wrapped datarow is DBNull.</summary>
		public bool IsSportEventImageNull() { return _c1DataRow.IsFieldValueNull(2); }

		///<summary>Sets column SportEventImage's value in this wrapped datarow to DBNull.</summary>
		public void SetSportEventImageNull() { _c1DataRow.SetFieldValueNull(2); }

		///<summary>Static method FieldNameSportEventImage returns the exact name of the column.</summary>
		public static string FieldNameSportEventImage { get { return "SportEventImage"; }}

		/// <summary>
		///Property ImageName gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///ImageName can not contain null, so call IsImageNameNull() before trying to fetch its value.
		///IsImageNameNull or SetImageNameNull are available - call SetImageNameNull
		///rather than assigning null to this property.
		///</summary>
		public string ImageName {
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		///<summary>Returns true if column ImageName's value in this wrapped datarow is DBNull.</summary>
		public bool IsImageNameNull() { return _c1DataRow.IsFieldValueNull(3); }

		///<summary>Sets column ImageName's value in this wrapped datarow to DBNull.</summary>
		public void SetImageNameNull() { _c1DataRow.SetFieldValueNull(3); }

		///<summary>Static method FieldNameImageName returns the exact name of the column.</summary>
		public static string FieldNameImageName { get { return "ImageName"; }}

		/// <summary>
		///Property Notes gives access to the column by the same name.
		///It's of the C1.Data type String and CLR type String.
		///Notes can not contain null, so call IsNotesNull() before trying to fetch its value.
		///IsNotesNull or SetNotesNull are available - call SetNotesNull
		///rather than assigning null to this property.
		///</summary>
		public string Notes {
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		///<summary>Returns true if column Notes's value in this wrapped datarow is DBNull.</summary>
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(4); }

		///<summary>Sets column Notes's value in this wrapped datarow to DBNull.</summary>
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }

		///<summary>Static method FieldNameNotes returns the exact name of the column.</summary>
		public static string FieldNameNotes { get { return "Notes"; }}



		///<summary>Queries the database for the row that is the master of this row.<br/>
		///I typically name this queryable property identically with the name of the master rowset I am querying.</summary>
		public SportEventsRow GetSportEventsRow() {
			// The method returns null when the image row has no SportEvents master.
			C1DataRow masterRow = _c1DataRow.GetParentRow("SportEvents - SportEventImages");
			if (masterRow == null) return null;
			else return new SportEventsRow(masterRow);
		}




	} // class SportEventImagesRow

} // namespace lanlalin.DataObjects
