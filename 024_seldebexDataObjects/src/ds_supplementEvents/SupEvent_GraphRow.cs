/*
 * Wraps one row of the SupEvent_Graph view: athlete, intake date, status and plan of an event,
 * plus a supplement or drug with a unit and a summed serving amount. Obj checks the rowset and
 * wraps the row. Each of the ten properties unboxes or casts the value at its fixed column index,
 * and the setters box values back into the same row. The class has no parent navigation. Null
 * state is read and written only through the per-column Is...Null and Set...Null methods.
 */
using System;
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents
{

	public class SupEvent_GraphRow 
	{
		private C1DataRow _c1DataRow;
		/// <summary>
		/// Indexes 0 to 9 must match the column order of the SupEvent_Graph view; the key columns
		/// are interleaved with text columns, so a shift of one column would make the casts fail or
		/// read the wrong data.
		/// </summary>
		private const int FieldIndexAthleteName = 0;
		private const int FieldIndexSupplementIntakeDate = 1;
		private const int FieldIndexEventStatusDesc = 2;
		private const int FieldIndexSupplementPlanName = 3;
		private const int FieldIndexSupplementEventKey = 4;
		private const int FieldIndexUOMDesc = 5;
		private const int FieldIndexSum_ServingAmount = 6;
		private const int FieldIndexSupplementKey = 7;
		private const int FieldIndexDrugName = 8;
		private const int FieldIndexDrugKey = 9;

		/// <summary>
		/// No check is made here; Obj is the checked path for callers outside this assembly.
		/// </summary>
		internal SupEvent_GraphRow (C1DataRow aRow) 
		{
			_c1DataRow = aRow;
		}

		/// <summary>
		/// Returns null for a null row or one whose full rowset name is not ds_supplementEvents /
		/// SupEvent_Graph.
		/// </summary>
		public static SupEvent_GraphRow Obj (C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName ("ds_supplementEvents", TableViewName))
				return null;
			else
				return new SupEvent_GraphRow (aRow);
		}

		/// <summary>
		/// The same row object the properties read and write, so edits through either are seen by
		/// both.
		/// </summary>
		public C1.Data.C1DataRow   Row          { get { return _c1DataRow; }}
		public static string       TableViewName { get { return "SupEvent_Graph";   }}

		//--------------------------------------------------------------
		// AthleteName
		//--------------------------------------------------------------

		// public property accessors
		public string AthleteName
		{
			get 
			{ 
				// A string cast rather than an unboxing: a null reference passes through, but a
				// value of another type throws.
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
		// SupplementIntakeDate
		//--------------------------------------------------------------

		// public property accessors
		public DateTime SupplementIntakeDate
		{
			get 
			{ 
				// Requires a boxed DateTime in the column; other date representations throw
				// InvalidCastException.
				return (DateTime) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementIntakeDate); 
			}
			set 
			{ 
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
				// The status is kept as descriptive text in this view, not as a key, so callers
				// compare strings here.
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
		// SupplementPlanName
		//--------------------------------------------------------------

		// public property accessors
		public string SupplementPlanName
		{
			get 
			{ 
				// The plan is held by name as a string column at index 3.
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
		// SupplementEventKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementEventKey
		{
			get 
			{ 
				// Unboxes the event key at index 4; a key of any type other than int throws.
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
		// UOMDesc
		//--------------------------------------------------------------

		// public property accessors
		public string UOMDesc
		{
			get 
			{ 
				// UOMDesc is a string column at index 5, read with a reference cast.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexUOMDesc); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexUOMDesc, 
					(object) value); 
			}
		}
		public bool IsUOMDescNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexUOMDesc); }
		public void SetUOMDescNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexUOMDesc); }

		// public static FieldName accessors
		public static string FieldNameUOMDesc
		{ get { return "UOMDesc"; }}


		//--------------------------------------------------------------
		// Sum_ServingAmount
		//--------------------------------------------------------------

		// public property accessors
		public int Sum_ServingAmount
		{
			get 
			{ 
				// The amount is unboxed as int, so a boxed decimal such as 12.5m throws rather
				// than being truncated to 12.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSum_ServingAmount); 
			}
			set 
			{ 
				// Always stores a boxed int; a null can only be written through
				// SetSum_ServingAmountNull.
				_c1DataRow.SetFieldValue (FieldIndexSum_ServingAmount, 
					(object) value); 
			}
		}
		public bool IsSum_ServingAmountNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSum_ServingAmount); }
		public void SetSum_ServingAmountNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSum_ServingAmount); }

		// public static FieldName accessors
		public static string FieldNameSum_ServingAmount
		{ get { return "Sum_ServingAmount"; }}


		//--------------------------------------------------------------
		// SupplementKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementKey
		{
			get 
			{ 
				// SupplementKey at index 7 and DrugKey at index 9 are separate int columns, each
				// with its own null test.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementKey, 
					(object) value); 
			}
		}
		public bool IsSupplementKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementKey); }
		public void SetSupplementKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementKey); }

		// public static FieldName accessors
		public static string FieldNameSupplementKey
		{ get { return "SupplementKey"; }}


		//--------------------------------------------------------------
		// DrugName
		//--------------------------------------------------------------

		// public property accessors
		public string DrugName
		{
			get 
			{ 
				// DrugName is a string column at index 8, next to DrugKey at index 9.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexDrugName); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexDrugName, 
					(object) value); 
			}
		}
		public bool IsDrugNameNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexDrugName); }
		public void SetDrugNameNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexDrugName); }

		// public static FieldName accessors
		public static string FieldNameDrugName
		{ get { return "DrugName"; }}


		//--------------------------------------------------------------
		// DrugKey
		//--------------------------------------------------------------

		// public property accessors
		public int DrugKey
		{
			get 
			{ 
				// DrugKey is the last column, at index 9; if it is null, the only way to see that
				// is IsDrugKeyNull.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexDrugKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexDrugKey, 
					(object) value); 
			}
		}
		/// <summary>
		/// Reports whether the DrugKey column holds null, which the int property cannot express.
		/// </summary>
		public bool IsDrugKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexDrugKey); }
		public void SetDrugKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexDrugKey); }

		// public static FieldName accessors
		public static string FieldNameDrugKey
		{ get { return "DrugKey"; }}
}}
