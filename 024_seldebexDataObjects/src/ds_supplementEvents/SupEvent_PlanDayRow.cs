/*
 * Typed access to one row of the SupEvent_PlanDay view: day and plan keys, two separate plan-name
 * columns, a numeric day and text week and day labels. Obj checks the rowset before wrapping it.
 * Every property maps to a fixed column index in the wrapped C1DataRow, and nulls are handled
 * through the paired Is...Null and Set...Null methods. There is no parent-row accessor.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents
{
	public class SupEvent_PlanDayRow 
	{
		private C1DataRow _c1DataRow;
		/// <summary>
		/// Seven columns, indexes 0 to 6, in view order; the two plan-name columns at 2 and 3 are
		/// distinct, so swapping these constants would silently exchange their values.
		/// </summary>
		private const int FieldIndexSupplementPlanDayKey = 0;
		private const int FieldIndexSupplementPlanKey = 1;
		private const int FieldIndexSupplement_Plan_Name = 2;
		private const int FieldIndexSupplementPlanName = 3;
		private const int FieldIndexDayNbr = 4;
		private const int FieldIndexWeek = 5;
		private const int FieldIndexDay = 6;

		internal SupEvent_PlanDayRow (C1DataRow aRow) 
		{
			_c1DataRow = aRow;
		}

		/// <summary>
		/// Gives null when the row is null or its full rowset name is not ds_supplementEvents /
		/// SupEvent_PlanDay, so callers must check the result.
		/// </summary>
		public static SupEvent_PlanDayRow Obj (C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName ("ds_supplementEvents", TableViewName))
				return null;
			else
				return new SupEvent_PlanDayRow (aRow);
		}

		public C1.Data.C1DataRow   Row          { get { return _c1DataRow; }}
		public static string       TableViewName { get { return "SupEvent_PlanDay";   }}

		//--------------------------------------------------------------
		// SupplementPlanDayKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementPlanDayKey
		{
			get 
			{ 
				// Unboxing demands a boxed int; any other numeric type in the column throws
				// InvalidCastException.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementPlanDayKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementPlanDayKey, 
					(object) value); 
			}
		}
		public bool IsSupplementPlanDayKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementPlanDayKey); }
		public void SetSupplementPlanDayKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementPlanDayKey); }

		// public static FieldName accessors
		public static string FieldNameSupplementPlanDayKey
		{ get { return "SupplementPlanDayKey"; }}


		//--------------------------------------------------------------
		// SupplementPlanKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementPlanKey
		{
			get 
			{ 
				// SupplementPlanKey at index 1 is a separate column from the day key at index 0,
				// with its own null test.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementPlanKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementPlanKey, 
					(object) value); 
			}
		}
		public bool IsSupplementPlanKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementPlanKey); }
		public void SetSupplementPlanKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementPlanKey); }

		// public static FieldName accessors
		public static string FieldNameSupplementPlanKey
		{ get { return "SupplementPlanKey"; }}


		//--------------------------------------------------------------
		// Supplement_Plan_Name
		//--------------------------------------------------------------

		// public property accessors
		public string Supplement_Plan_Name
		{
			get 
			{ 
				// Supplement_Plan_Name (index 2, column "Supplement Plan Name" with spaces) and
				// SupplementPlanName (index 3) are two different columns; name-based lookups must
				// use FieldNameSupplement_Plan_Name.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplement_Plan_Name); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplement_Plan_Name, 
					(object) value); 
			}
		}
		public bool IsSupplement_Plan_NameNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplement_Plan_Name); }
		public void SetSupplement_Plan_NameNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplement_Plan_Name); }

		// public static FieldName accessors
		public static string FieldNameSupplement_Plan_Name
		{ get { return "Supplement Plan Name"; }}


		//--------------------------------------------------------------
		// SupplementPlanName
		//--------------------------------------------------------------

		// public property accessors
		public string SupplementPlanName
		{
			get 
			{ 
				// Reads index 3, the column literally named SupplementPlanName, not the spaced one
				// at index 2.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementPlanName); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementPlanName, 
					(object) value); 
			}
		}
		public bool IsSupplementPlanNameNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementPlanName); }
		public void SetSupplementPlanNameNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementPlanName); }

		// public static FieldName accessors
		public static string FieldNameSupplementPlanName
		{ get { return "SupplementPlanName"; }}


		//--------------------------------------------------------------
		// DayNbr
		//--------------------------------------------------------------

		// public property accessors
		public int DayNbr
		{
			get 
			{ 
				// DayNbr is numeric and unboxed as int, while Week and Day below are read as
				// strings.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexDayNbr); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexDayNbr, 
					(object) value); 
			}
		}
		public bool IsDayNbrNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexDayNbr); }
		public void SetDayNbrNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexDayNbr); }

		// public static FieldName accessors
		public static string FieldNameDayNbr
		{ get { return "DayNbr"; }}


		//--------------------------------------------------------------
		// Week
		//--------------------------------------------------------------

		// public property accessors
		public string Week
		{
			get 
			{ 
				// Week is a string, so a numeric week stored in the view throws on this reference
				// cast.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexWeek); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexWeek, 
					(object) value); 
			}
		}
		public bool IsWeekNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexWeek); }
		public void SetWeekNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexWeek); }

		// public static FieldName accessors
		public static string FieldNameWeek
		{ get { return "Week"; }}


		//--------------------------------------------------------------
		// Day
		//--------------------------------------------------------------

		// public property accessors
		public string Day
		{
			get 
			{ 
				// Day is read as a string at index 6, separately from the int DayNbr at index 4.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexDay); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexDay, 
					(object) value); 
			}
		}
		/// <summary>
		/// A null string column can be found here, or by the getter returning a null reference if
		/// the row gives one.
		/// </summary>
		public bool IsDayNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexDay); }
		public void SetDayNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexDay); }

		// public static FieldName accessors
		public static string FieldNameDay
		{ get { return "Day"; }}
}}
