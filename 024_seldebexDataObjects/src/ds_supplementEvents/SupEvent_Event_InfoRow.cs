/*
 * Exposes one row of the SupEvent_Event_Info view as typed properties: an event key, an intake
 * date, a status text, a day number, a plan name and an info text. Obj checks the rowset before
 * wrapping. Each property casts or boxes the value at a fixed column index of the wrapped
 * C1DataRow. Nulls are handled only through the Is...Null and Set...Null pairs.
 * GetSupplementEventsRow climbs to the same parent type that SupEvent_EventCostRow reaches, but
 * through its own relation name.
 */
using System;
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents
{

	public class SupEvent_Event_InfoRow 
	{
		private C1DataRow _c1DataRow;
		/// <summary>
		/// The six indexes run from 0 to 5 in the view's column order; if a column is inserted in
		/// the view, every later constant has to move with it.
		/// </summary>
		private const int FieldIndexSupplementEventKey = 0;
		private const int FieldIndexSupplementIntakeDate = 1;
		private const int FieldIndexEventStatusDesc = 2;
		private const int FieldIndexDayNbr = 3;
		private const int FieldIndexSupplementPlanName = 4;
		private const int FieldIndexEvent_Info = 5;

		/// <summary>
		/// Internal and unchecked: code in this assembly can wrap any row here, while outside
		/// callers must go through Obj, which checks the rowset first.
		/// </summary>
		internal SupEvent_Event_InfoRow (C1DataRow aRow) 
		{
			_c1DataRow = aRow;
		}

		public static SupEvent_Event_InfoRow Obj (C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName ("ds_supplementEvents", TableViewName))
				return null;
			else
				return new SupEvent_Event_InfoRow (aRow);
		}

		/// <summary>
		/// Gives direct access to the wrapped row, so edits made through it and through the typed
		/// setters affect the same data.
		/// </summary>
		public C1.Data.C1DataRow   Row          { get { return _c1DataRow; }}
		public static string       TableViewName { get { return "SupEvent_Event_Info";   }}

		//--------------------------------------------------------------
		// SupplementEventKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementEventKey
		{
			get 
			{ 
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementEventKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementEventKey, 
					(object) value); 
			}
		}
		public bool IsSupplementEventKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementEventKey); }
		public void SetSupplementEventKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementEventKey); }

		// public static FieldName accessors
		public static string FieldNameSupplementEventKey
		{ get { return "SupplementEventKey"; }}


		//--------------------------------------------------------------
		// SupplementIntakeDate
		//--------------------------------------------------------------

		// public property accessors
		public DateTime SupplementIntakeDate
		{
			get 
			{ 
				// The stored value must be a boxed DateTime; a date held as a string, such as
				// "2004-01-05", throws on this cast instead of being parsed.
				return (DateTime) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementIntakeDate); 
			}
			set 
			{ 
				// DateTime cannot be null, so this setter can never store null; use
				// SetSupplementIntakeDateNull for that.
				_c1DataRow.SetFieldValue (FieldIndexSupplementIntakeDate, 
					(object) value); 
			}
		}
		public bool IsSupplementIntakeDateNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementIntakeDate); }
		public void SetSupplementIntakeDateNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementIntakeDate); }

		// public static FieldName accessors
		public static string FieldNameSupplementIntakeDate
		{ get { return "SupplementIntakeDate"; }}


		//--------------------------------------------------------------
		// EventStatusDesc
		//--------------------------------------------------------------

		// public property accessors
		public string EventStatusDesc
		{
			get 
			{ 
				// A string cast is a reference conversion, not an unboxing, so any non-string
				// object stored in the column throws InvalidCastException.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexEventStatusDesc); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexEventStatusDesc, 
					(object) value); 
			}
		}
		public bool IsEventStatusDescNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexEventStatusDesc); }
		public void SetEventStatusDescNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexEventStatusDesc); }

		// public static FieldName accessors
		public static string FieldNameEventStatusDesc
		{ get { return "EventStatusDesc"; }}


		//--------------------------------------------------------------
		// DayNbr
		//--------------------------------------------------------------

		// public property accessors
		public int DayNbr
		{
			get 
			{ 
				// DayNbr is read as an int by unboxing, so a boxed short or long day number throws
				// rather than widening.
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
		// SupplementPlanName
		//--------------------------------------------------------------

		// public property accessors
		public string SupplementPlanName
		{
			get 
			{ 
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
		// Event_Info
		//--------------------------------------------------------------

		// public property accessors
		public string Event_Info
		{
			// The column is named "Event Info" with a space, unlike the property name, so
			// name-based lookups must use FieldNameEvent_Info.
			get 
			{ 
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexEvent_Info); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexEvent_Info, 
					(object) value); 
			}
		}
		public bool IsEvent_InfoNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexEvent_Info); }
		public void SetEvent_InfoNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexEvent_Info); }

		// public static FieldName accessors
		public static string FieldNameEvent_Info
		{ get { return "Event Info"; }}

		public SupplementEventsRow GetSupplementEventsRow ()
		{
			// Goes through the "SupplementEvents - SupEvent_Event_Info" relation and returns null
			// when that relation gives no parent row.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow (
				"SupplementEvents - SupEvent_Event_Info");
			return c1Row == null ? null : new SupplementEventsRow (c1Row);
		}
}}
