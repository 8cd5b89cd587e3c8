/*
 * Wraps one C1DataRow from the SupEvent_AthleteCost view of the ds_supplementEvents data set and
 * exposes its two columns as typed properties. Callers get a wrapper through Obj. They read and
 * write fields by fixed column index, and test or store nulls with the paired Is...Null and
 * Set...Null methods. They can also step up to the owning SupEvent_Athlete_InfoRow through a named
 * parent relation.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents
{
	public class SupEvent_AthleteCostRow 
	{
		/// <summary>
		/// Every accessor reads and writes through this row, so changes made here show up on the
		/// object returned by Row.
		/// </summary>
		private C1DataRow _c1DataRow;
		private const int FieldIndexTestGroupSubjectKey = 0;
		private const int FieldIndexSupplement_Cost = 1;

		internal SupEvent_AthleteCostRow (C1DataRow aRow) 
		{
			_c1DataRow = aRow;
		}

		/// <summary>
		/// Returns null when the row is null or when CheckFullRowsetName does not match it to this
		/// data set and TableViewName, so callers must check the result before using it.
		/// </summary>
		public static SupEvent_AthleteCostRow Obj (C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName ("ds_supplementEvents", TableViewName))
				return null;
			else
				return new SupEvent_AthleteCostRow (aRow);
		}

		public C1.Data.C1DataRow   Row          { get { return _c1DataRow; }}
		public static string       TableViewName { get { return "SupEvent_AthleteCost";   }}

		//--------------------------------------------------------------
		// TestGroupSubjectKey
		//--------------------------------------------------------------

		// public property accessors
		public int TestGroupSubjectKey
		{
			get 
			{ 
				// The cast unboxes, so the stored value must be a boxed int; a boxed long or
				// decimal throws InvalidCastException instead of converting. An int property
				// cannot return null, so use IsTestGroupSubjectKeyNull to detect a null column.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexTestGroupSubjectKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexTestGroupSubjectKey, 
					(object) value); 
			}
		}
		public bool IsTestGroupSubjectKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexTestGroupSubjectKey); }
		public void SetTestGroupSubjectKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexTestGroupSubjectKey); }

		// public static FieldName accessors
		public static string FieldNameTestGroupSubjectKey
		{ get { return "TestGroupSubjectKey"; }}


		//--------------------------------------------------------------
		// Supplement_Cost
		//--------------------------------------------------------------

		// public property accessors
		public double Supplement_Cost
		{
			get 
			{ 
				return (double) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplement_Cost); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplement_Cost, 
					(object) value); 
			}
		}
		public bool IsSupplement_CostNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplement_Cost); }
		public void SetSupplement_CostNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplement_Cost); }

		// public static FieldName accessors
		public static string FieldNameSupplement_Cost
		{ get { return "Supplement Cost"; }}

		public SupEvent_Athlete_InfoRow GetSupEvent_Athlete_InfoRow ()
		{
			// The relation name pairs the parent table with this view's TableViewName; if no
			// parent row is found, the method returns null rather than a wrapper around null.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow (
				"SupEvent_Athlete_Info - SupEvent_AthleteCost");
			return c1Row == null ? null : new SupEvent_Athlete_InfoRow (c1Row);
		}
}}
