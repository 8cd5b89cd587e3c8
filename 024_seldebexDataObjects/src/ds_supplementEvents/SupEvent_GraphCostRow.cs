/*
 * Typed wrapper for one row of the SupEvent_GraphCost view, which pairs an athlete key and name
 * with a From and To date range, a supplement cost and an event key. Obj checks the row's rowset
 * before wrapping it. Every property reads or writes the wrapped C1DataRow at a fixed index, and
 * nulls are tested and stored only through the paired Is...Null and Set...Null methods. Unlike the
 * cost rows, this class has no parent-row accessor, so callers navigate from the raw Row if they
 * need to.
 */
using System;
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents
{

	public class SupEvent_GraphCostRow 
	{
		/// <summary>
		/// The single state of the wrapper; nothing here checks the row again after construction.
		/// </summary>
		private C1DataRow _c1DataRow;
		private const int FieldIndexTestGroupSubjectKey = 0;
		private const int FieldIndexAthleteName = 1;
		private const int FieldIndexDate_From = 2;
		private const int FieldIndexDate_To = 3;
		private const int FieldIndexSupplement_Cost = 4;
		private const int FieldIndexSupplementEventKey = 5;

		/// <summary>
		/// Performs no rowset check, so only code in this assembly that already knows the row comes
		/// from SupEvent_GraphCost should call it directly.
		/// </summary>
		internal SupEvent_GraphCostRow (C1DataRow aRow) 
		{
			_c1DataRow = aRow;
		}

		/// <summary>
		/// A null row or a rowset that does not match "ds_supplementEvents" and SupEvent_GraphCost
		/// gives null.
		/// </summary>
		public static SupEvent_GraphCostRow Obj (C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName ("ds_supplementEvents", TableViewName))
				return null;
			else
				return new SupEvent_GraphCostRow (aRow);
		}

		public C1.Data.C1DataRow   Row          { get { return _c1DataRow; }}
		public static string       TableViewName { get { return "SupEvent_GraphCost";   }}

		//--------------------------------------------------------------
		// TestGroupSubjectKey
		//--------------------------------------------------------------

		// public property accessors
		public int TestGroupSubjectKey
		{
			get 
			{ 
				// Unboxes to int; a boxed value of any other numeric type throws, and a null
				// column has to be found with IsTestGroupSubjectKeyNull because the property
				// cannot return null.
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
		// AthleteName
		//--------------------------------------------------------------

		// public property accessors
		public string AthleteName
		{
			get 
			{ 
				// Reference cast to string; a non-string value in the column throws
				// InvalidCastException.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexAthleteName); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexAthleteName, 
					(object) value); 
			}
		}
		public bool IsAthleteNameNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexAthleteName); }
		public void SetAthleteNameNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexAthleteName); }

		// public static FieldName accessors
		public static string FieldNameAthleteName
		{ get { return "AthleteName"; }}


		//--------------------------------------------------------------
		// Date_From
		//--------------------------------------------------------------

		// public property accessors
		public DateTime Date_From
		{
			// The column is named "Date From" with a space, so name-based access must use
			// FieldNameDate_From. Date_From and Date_To are separate columns, and nothing here
			// keeps From before To.
			get 
			{ 
				return (DateTime) _c1DataRow.GetFieldValueNotNull (
					FieldIndexDate_From); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexDate_From, 
					(object) value); 
			}
		}
		public bool IsDate_FromNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexDate_From); }
		public void SetDate_FromNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexDate_From); }

		// public static FieldName accessors
		public static string FieldNameDate_From
		{ get { return "Date From"; }}


		//--------------------------------------------------------------
		// Date_To
		//--------------------------------------------------------------

		// public property accessors
		public DateTime Date_To
		{
			get 
			{ 
				// Unboxing to DateTime needs a stored DateTime; the same holds for Date_From.
				return (DateTime) _c1DataRow.GetFieldValueNotNull (
					FieldIndexDate_To); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexDate_To, 
					(object) value); 
			}
		}
		public bool IsDate_ToNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexDate_To); }
		public void SetDate_ToNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexDate_To); }

		// public static FieldName accessors
		public static string FieldNameDate_To
		{ get { return "Date To"; }}


		//--------------------------------------------------------------
		// Supplement_Cost
		//--------------------------------------------------------------

		// public property accessors
		public double Supplement_Cost
		{
			get 
			{ 
				// The cost is unboxed as double, so a stored decimal cost such as 12.50m throws
				// instead of converting.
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


		//--------------------------------------------------------------
		// SupplementEventKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementEventKey
		{
			get 
			{ 
				// SupplementEventKey is the last column, at index 5, and it comes after the cost,
				// unlike in SupEvent_EventCostRow where the key is at index 0.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementEventKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementEventKey, 
					(object) value); 
			}
		}
		/// <summary>
		/// Use this before reading SupplementEventKey whenever the column may be null, because an
		/// int property cannot return null.
		/// </summary>
		public bool IsSupplementEventKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementEventKey); }
		public void SetSupplementEventKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementEventKey); }

		// public static FieldName accessors
		public static string FieldNameSupplementEventKey
		{ get { return "SupplementEventKey"; }}
}}
