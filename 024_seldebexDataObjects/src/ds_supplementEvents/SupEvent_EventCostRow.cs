/*
 * Typed view over one row of the SupEvent_EventCost table in ds_supplementEvents, holding an event
 * key and a cost. Obj checks the row's rowset before wrapping it. Properties go to the columns by
 * position, and GetSupplementEventsRow climbs to the parent SupplementEventsRow through a named
 * relation.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents
{
	public class SupEvent_EventCostRow 
	{
		private C1DataRow _c1DataRow;
		/// <summary>
		/// Accessors address columns only by these positions, so the constants must follow the
		/// column order of the SupEvent_EventCost view, with index 0 as its first column.
		/// </summary>
		private const int FieldIndexSupplementEventKey = 0;
		private const int FieldIndexEvent_Cost = 1;

		internal SupEvent_EventCostRow (C1DataRow aRow) 
		{
			_c1DataRow = aRow;
		}

		/// <summary>
		/// The rowset check against "ds_supplementEvents" and TableViewName keeps a row from
		/// another table from being wrapped; a failed check gives null, not an exception.
		/// </summary>
		public static SupEvent_EventCostRow Obj (C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName ("ds_supplementEvents", TableViewName))
				return null;
			else
				return new SupEvent_EventCostRow (aRow);
		}

		public C1.Data.C1DataRow   Row          { get { return _c1DataRow; }}
		public static string       TableViewName { get { return "SupEvent_EventCost";   }}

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
		// Event_Cost
		//--------------------------------------------------------------

		// public property accessors
		public double Event_Cost
		{
			get 
			{ 
				// Unboxing needs a boxed double; a boxed float or decimal cost throws
				// InvalidCastException.
				return (double) _c1DataRow.GetFieldValueNotNull (
					FieldIndexEvent_Cost); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexEvent_Cost, 
					(object) value); 
			}
		}
		public bool IsEvent_CostNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexEvent_Cost); }
		public void SetEvent_CostNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexEvent_Cost); }

		// public static FieldName accessors
		public static string FieldNameEvent_Cost
		{ get { return "Event Cost"; }}

		public SupplementEventsRow GetSupplementEventsRow ()
		{
			// Gives null when the relation yields no parent, so callers must test the result
			// before using it.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow (
				"SupplementEvents - SupEvent_EventCost");
			return c1Row == null ? null : new SupplementEventsRow (c1Row);
		}
}}
