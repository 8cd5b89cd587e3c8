/*
 * Wraps one C1DataRow from the SupEvent_Timing_Info rowset in typed accessors. Each column is
 * reached by a fixed ordinal, cast to int or string on read, and written back into the same row on
 * set. Callers obtain an instance through Obj, which checks the rowset name first.
 * GetSupplementEventTimingRow walks to the parent row through a named relation. The class keeps no
 * state besides the row reference, so every change goes straight into the underlying row.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class SupEvent_Timing_InfoRow
	{
		/// <summary>
		/// Reference to the wrapped row; it is set once in the constructor and never replaced.
		/// </summary>
		C1.Data.C1DataRow _c1DataRow;
		internal SupEvent_Timing_InfoRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null instead of throwing when the row is null or belongs to another rowset, so
		/// callers must check the result.
		/// </summary>
		public static SupEvent_Timing_InfoRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "SupEvent_Timing_Info"))
				return new SupEvent_Timing_InfoRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "SupEvent_Timing_Info"; }
		}

		public int SupplementEventTimingKey
		{
			// This is an unboxing cast, so the stored value must be a boxed int; any other boxed
			// type throws InvalidCastException.
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSupplementEventTimingKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetSupplementEventTimingKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameSupplementEventTimingKey
		{
			get { return "SupplementEventTimingKey"; }
		}

		public int SupplementPlanTimingKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSupplementPlanTimingKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetSupplementPlanTimingKeyNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameSupplementPlanTimingKey
		{
			get { return "SupplementPlanTimingKey"; }
		}

		public string Timing
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsTimingNull ()
		{ return _c1DataRow.IsFieldValueNull(2); }

		public void SetTimingNull ()
		{ _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameTiming
		{
			get { return "Timing"; }
		}

		public string Meal_Timing
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsMeal_TimingNull ()
		{ return _c1DataRow.IsFieldValueNull(3); }

		public void SetMeal_TimingNull ()
		{ _c1DataRow.SetFieldValueNull(3); }

		public static string FieldNameMeal_Timing
		{
			// The column name has a space where the property name has an underscore, so use this
			// constant, not the property name, for lookups by name.
			get { return "Meal Timing"; }
		}

		public string Timing_Info
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsTiming_InfoNull ()
		{ return _c1DataRow.IsFieldValueNull(4); }

		public void SetTiming_InfoNull ()
		{ _c1DataRow.SetFieldValueNull(4); }

		public static string FieldNameTiming_Info
		{
			get { return "Timing Info"; }
		}

		public SupplementEventTimingRow GetSupplementEventTimingRow ()
		{
			// The result is null when the relation yields no parent. A found parent is wrapped
			// through its constructor rather than an Obj factory, so no rowset-name check is made
			// here.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("SupplementEventTiming - SupEvent_Timing_Info");
			return row == null ? null : new SupplementEventTimingRow (row);
		}
   }
}
