/*
 * Typed view over one Supl_Timing_Info row: an int plan-timing key and two timing strings at
 * ordinals 0 to 2. Getters cast the raw field, and setters write into the same C1DataRow.
 * GetSupplementPlanTimingRow walks the named relation to a parent row. Obj returns null unless the
 * row belongs to this rowset.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_Timing_InfoRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_Timing_InfoRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_Timing_InfoRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Timing_Info"))
				return new Supl_Timing_InfoRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Timing_Info"; }
		}

		/// <summary>
		/// The plan-timing key sits at ordinal 0 here but at ordinal 1 in the SupEvent_Timing_Info
		/// wrapper, so indexes cannot be copied between the two classes.
		/// </summary>
		public int SupplementPlanTimingKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSupplementPlanTimingKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetSupplementPlanTimingKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameSupplementPlanTimingKey
		{
			get { return "SupplementPlanTimingKey"; }
		}

		public string Timing
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsTimingNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetTimingNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameTiming
		{
			get { return "Timing"; }
		}

		public string Meal_Timing
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsMeal_TimingNull ()
		{ return _c1DataRow.IsFieldValueNull(2); }

		public void SetMeal_TimingNull ()
		{ _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameMeal_Timing
		{
			// The column name uses a space where the property name uses an underscore.
			get { return "Meal Timing"; }
		}

		public SupplementPlanTimingRow GetSupplementPlanTimingRow ()
		{
			// The result is null when the relation finds no parent; otherwise the parent row is
			// wrapped directly.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("SupplementPlanTiming - SupplementPlanTiming");
			return row == null ? null : new SupplementPlanTimingRow (row);
		}
   }
}
