/*
 * Presents one row of the SupEvent_Timing_Info view as typed properties: the event and plan timing
 * keys, two timing texts and an info text. Obj checks the rowset before wrapping it. Each property
 * casts or boxes the value at a fixed column index of the wrapped C1DataRow.
 * GetSupplementEventTimingRow climbs to the parent SupplementEventTimingRow, the same parent type
 * supEvent_supplementRow reaches through a different relation name.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents
{
	public class SupEvent_Timing_InfoRow 
	{
		private C1DataRow _c1DataRow;
		/// <summary>
		/// The five indexes 0 to 4 must match the view's column order; keys sit at 0 and 3, with
		/// text columns between them.
		/// </summary>
		private const int FieldIndexSupplementEventTimingKey = 0;
		private const int FieldIndexTiming = 1;
		private const int FieldIndexMeal_Timing = 2;
		private const int FieldIndexSupplementPlanTimingKey = 3;
		private const int FieldIndexTiming_Info = 4;

		internal SupEvent_Timing_InfoRow (C1DataRow aRow) 
		{
			_c1DataRow = aRow;
		}

		/// <summary>
		/// Returns null for a null row or a rowset that is not ds_supplementEvents /
		/// SupEvent_Timing_Info, never throwing for a mismatch.
		/// </summary>
		public static SupEvent_Timing_InfoRow Obj (C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName ("ds_supplementEvents", TableViewName))
				return null;
			else
				return new SupEvent_Timing_InfoRow (aRow);
		}

		public C1.Data.C1DataRow   Row          { get { return _c1DataRow; }}
		public static string       TableViewName { get { return "SupEvent_Timing_Info";   }}

		//--------------------------------------------------------------
		// SupplementEventTimingKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementEventTimingKey
		{
			get 
			{ 
				// Unboxes to int, so the stored key must be exactly a boxed int; use
				// IsSupplementEventTimingKeyNull for null columns.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementEventTimingKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementEventTimingKey, 
					(object) value); 
			}
		}
		public bool IsSupplementEventTimingKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementEventTimingKey); }
		public void SetSupplementEventTimingKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementEventTimingKey); }

		// public static FieldName accessors
		public static string FieldNameSupplementEventTimingKey
		{ get { return "SupplementEventTimingKey"; }}


		//--------------------------------------------------------------
		// Timing
		//--------------------------------------------------------------

		// public property accessors
		public string Timing
		{
			get 
			{ 
				// A reference cast to string; any other type stored in the column throws
				// InvalidCastException.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexTiming); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexTiming, 
					(object) value); 
			}
		}
		public bool IsTimingNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexTiming); }
		public void SetTimingNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexTiming); }

		// public static FieldName accessors
		public static string FieldNameTiming
		{ get { return "Timing"; }}


		//--------------------------------------------------------------
		// Meal_Timing
		//--------------------------------------------------------------

		// public property accessors
		public string Meal_Timing
		{
			get 
			{ 
				// The column is named "Meal Timing" with a space, unlike the property, so
				// name-based access must use FieldNameMeal_Timing.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexMeal_Timing); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexMeal_Timing, 
					(object) value); 
			}
		}
		public bool IsMeal_TimingNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexMeal_Timing); }
		public void SetMeal_TimingNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexMeal_Timing); }

		// public static FieldName accessors
		public static string FieldNameMeal_Timing
		{ get { return "Meal Timing"; }}


		//--------------------------------------------------------------
		// SupplementPlanTimingKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementPlanTimingKey
		{
			get 
			{ 
				// A second int key at index 3, separate from the event timing key at index 0.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementPlanTimingKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementPlanTimingKey, 
					(object) value); 
			}
		}
		public bool IsSupplementPlanTimingKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementPlanTimingKey); }
		public void SetSupplementPlanTimingKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementPlanTimingKey); }

		// public static FieldName accessors
		public static string FieldNameSupplementPlanTimingKey
		{ get { return "SupplementPlanTimingKey"; }}


		//--------------------------------------------------------------
		// Timing_Info
		//--------------------------------------------------------------

		// public property accessors
		public string Timing_Info
		{
			get 
			{ 
				// The column name is "Timing Info" with a space; use FieldNameTiming_Info for
				// lookups by name.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexTiming_Info); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexTiming_Info, 
					(object) value); 
			}
		}
		public bool IsTiming_InfoNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexTiming_Info); }
		public void SetTiming_InfoNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexTiming_Info); }

		// public static FieldName accessors
		public static string FieldNameTiming_Info
		{ get { return "Timing Info"; }}

		public SupplementEventTimingRow GetSupplementEventTimingRow ()
		{
			// Goes through the "SupplementEventTiming - SupEvent_Timing_Info" relation and returns
			// null when no parent row is found.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow (
				"SupplementEventTiming - SupEvent_Timing_Info");
			return c1Row == null ? null : new SupplementEventTimingRow (c1Row);
		}
}}
