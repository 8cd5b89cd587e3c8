/*
 * Wraps a C1DataRow of the ActivityEventDuration rowset, exposing six typed columns at field
 * positions 0 through 5 and two parent lookups. It has no child getters. It sits under both
 * ActivityEventActivitiesRow and ActivityPlanEnergyRow, whose child getters pass the same relation
 * strings this class passes to GetParentRow. As in the other row classes, setters write straight
 * to the wrapped row.
 */
using System;
using C1.Data;

namespace lanlanex.DataObjects {

	public class ActivityEventDurationRow {
		private C1DataRow _c1DataRow;

		internal ActivityEventDurationRow(C1DataRow c1DataRow_) {
			_c1DataRow = c1DataRow_;
		}

		/// <summary>
		/// Returns null for a null row or one not in the "ActivityEventDuration" rowset; the
		/// internal constructor skips this check.
		/// </summary>
		public static ActivityEventDurationRow Obj(C1.Data.C1DataRow c1DataRow_) {
			if (c1DataRow_ == null || !c1DataRow_.CheckFullRowsetName("", "ActivityEventDuration"))
				return null;
			return new ActivityEventDurationRow(c1DataRow_);
		}

		public C1DataRow Row { get { return _c1DataRow; } }
		public static string TableName { get { return "ActivityEventDuration"; } }

		public int ActivityEventDurationKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}
		
		public bool IsActivityEventDurationKeyNull() { return _c1DataRow.IsFieldValueNull(0); }
		public void SetActivityEventDurationKeyNull() { _c1DataRow.SetFieldValueNull(0); }
		public static string FieldNameActivityEventDurationKey { get { return "ActivityEventDurationKey"; } }

		public int ActivityEventActivityKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}
		
		public bool IsActivityEventActivityKeyNull() { return _c1DataRow.IsFieldValueNull(1); }
		public void SetActivityEventActivityKeyNull() { _c1DataRow.SetFieldValueNull(1); }
		public static string FieldNameActivityEventActivityKey { get { return "ActivityEventActivityKey"; } }

		public float Duration { 
			// Duration is unboxed as float, so the value stored at position 2 must be boxed as
			// exactly a float; a value boxed as double or decimal would fail this cast even though
			// it is numeric.
			get { return (float)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}
		
		public bool IsDurationNull() { return _c1DataRow.IsFieldValueNull(2); }
		public void SetDurationNull() { _c1DataRow.SetFieldValueNull(2); }
		public static string FieldNameDuration { get { return "Duration"; } }

		public DateTime ActivityTime { 
			// ActivityTime is a non-nullable DateTime at position 3, so check IsActivityTimeNull
			// first wherever the column can be empty.
			get { return (DateTime)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}
		
		public bool IsActivityTimeNull() { return _c1DataRow.IsFieldValueNull(3); }
		public void SetActivityTimeNull() { _c1DataRow.SetFieldValueNull(3); }
		public static string FieldNameActivityTime { get { return "ActivityTime"; } }

		public string Notes { 
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}
		
		public bool IsNotesNull() { return _c1DataRow.IsFieldValueNull(4); }
		public void SetNotesNull() { _c1DataRow.SetFieldValueNull(4); }
		public static string FieldNameNotes { get { return "Notes"; } }

		public int ActivityPlanEnergyKey { 
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}
		
		public bool IsActivityPlanEnergyKeyNull() { return _c1DataRow.IsFieldValueNull(5); }
		public void SetActivityPlanEnergyKeyNull() { _c1DataRow.SetFieldValueNull(5); }
		public static string FieldNameActivityPlanEnergyKey { get { return "ActivityPlanEnergyKey"; } }


		public ActivityEventActivitiesRow GetActivityEventActivitiesRow() {
			// Returns null when no parent row is found for this relation; the wrapper is built
			// directly, without the rowset check Obj performs.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivityEventActivities - ActivityEventDuration");
			return (c1DataRow == null) ? null : new ActivityEventActivitiesRow(c1DataRow);
		}

		public ActivityPlanEnergyRow GetActivityPlanEnergyRow() {
			// The same relation string appears in
			// ActivityPlanEnergyRow.GetActivityEventDurationRows, so renaming it requires changing
			// both classes.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("ActivityPlanEnergy - ActivityEventDuration");
			return (c1DataRow == null) ? null : new ActivityPlanEnergyRow(c1DataRow);
		}
	}
}
