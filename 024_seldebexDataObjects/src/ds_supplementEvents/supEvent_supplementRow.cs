/*
 * Wraps one row of the supEvent_supplement view, holding a supplement entry under an event timing:
 * keys, a float dose, method, name, unit and a separate supplement text. Obj checks the rowset
 * before wrapping it. Every property unboxes or casts the value at a fixed column index, and each
 * setter boxes the value back into the same C1DataRow. Nulls go only through the Is...Null and
 * Set...Null pairs. GetSupplementEventTimingRow climbs to the parent SupplementEventTimingRow
 * through the relation named after this view.
 */
using C1.Data;

namespace seldebex.DataObjects.ds_supplementEvents
{
	public class supEvent_supplementRow 
	{
		private C1DataRow _c1DataRow;
		/// <summary>
		/// Eight columns, indexes 0 to 7, in view order; the two keys at 0 and 1 must not be
		/// swapped, since both are int and a swap would not fail, only read the wrong key.
		/// </summary>
		private const int FieldIndexSupplementPlanSupKey = 0;
		private const int FieldIndexSupplementEventTimingKey = 1;
		private const int FieldIndexDose = 2;
		private const int FieldIndexSupplementMethodDesc = 3;
		private const int FieldIndexSupplementName = 4;
		private const int FieldIndexUOMDesc = 5;
		private const int FieldIndexSupplement = 6;
		private const int FieldIndexSupplementKey = 7;

		/// <summary>
		/// Stores the row without any check; only Obj checks the rowset.
		/// </summary>
		internal supEvent_supplementRow (C1DataRow aRow) 
		{
			_c1DataRow = aRow;
		}

		/// <summary>
		/// Compares against the lowercase-initial name supEvent_supplement from TableViewName; a
		/// null row or a rowset that does not match gives null.
		/// </summary>
		public static supEvent_supplementRow Obj (C1DataRow aRow)
		{
			if (aRow == null || ! aRow.CheckFullRowsetName ("ds_supplementEvents", TableViewName))
				return null;
			else
				return new supEvent_supplementRow (aRow);
		}

		/// <summary>
		/// Exposes the same row the typed setters write into, so changes made through either are
		/// visible to both.
		/// </summary>
		public C1.Data.C1DataRow   Row          { get { return _c1DataRow; }}
		public static string       TableViewName { get { return "supEvent_supplement";   }}

		//--------------------------------------------------------------
		// SupplementPlanSupKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementPlanSupKey
		{
			get 
			{ 
				// The key must be a boxed int; a different integer type throws on unboxing rather
				// than converting.
				return (int) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementPlanSupKey); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementPlanSupKey, 
					(object) value); 
			}
		}
		public bool IsSupplementPlanSupKeyNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementPlanSupKey); }
		public void SetSupplementPlanSupKeyNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementPlanSupKey); }

		// public static FieldName accessors
		public static string FieldNameSupplementPlanSupKey
		{ get { return "SupplementPlanSupKey"; }}


		//--------------------------------------------------------------
		// SupplementEventTimingKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementEventTimingKey
		{
			get 
			{ 
				// Reads index 1; a null key must be found with IsSupplementEventTimingKeyNull
				// because an int cannot be null.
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
		// Dose
		//--------------------------------------------------------------

		// public property accessors
		public float Dose
		{
			get 
			{ 
				// Dose unboxes as float (System.Single), so a boxed double such as 2.5d throws
				// InvalidCastException even though the number fits.
				return (float) _c1DataRow.GetFieldValueNotNull (
					FieldIndexDose); 
			}
			set 
			{ 
				// Boxes the value as float, so the column receives a Single, not a double.
				_c1DataRow.SetFieldValue (FieldIndexDose, 
					(object) value); 
			}
		}
		public bool IsDoseNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexDose); }
		public void SetDoseNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexDose); }

		// public static FieldName accessors
		public static string FieldNameDose
		{ get { return "Dose"; }}


		//--------------------------------------------------------------
		// SupplementMethodDesc
		//--------------------------------------------------------------

		// public property accessors
		public string SupplementMethodDesc
		{
			get 
			{ 
				// The method is held as descriptive text at index 3.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementMethodDesc); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementMethodDesc, 
					(object) value); 
			}
		}
		public bool IsSupplementMethodDescNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementMethodDesc); }
		public void SetSupplementMethodDescNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementMethodDesc); }

		// public static FieldName accessors
		public static string FieldNameSupplementMethodDesc
		{ get { return "SupplementMethodDesc"; }}


		//--------------------------------------------------------------
		// SupplementName
		//--------------------------------------------------------------

		// public property accessors
		public string SupplementName
		{
			get 
			{ 
				// SupplementName at index 4 is separate from the Supplement column at index 6; the
				// two are read independently.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplementName); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplementName, 
					(object) value); 
			}
		}
		public bool IsSupplementNameNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplementName); }
		public void SetSupplementNameNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplementName); }

		// public static FieldName accessors
		public static string FieldNameSupplementName
		{ get { return "SupplementName"; }}


		//--------------------------------------------------------------
		// UOMDesc
		//--------------------------------------------------------------

		// public property accessors
		public string UOMDesc
		{
			get 
			{ 
				// The unit description is a string column at index 5, read with a reference cast.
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
		// Supplement
		//--------------------------------------------------------------

		// public property accessors
		public string Supplement
		{
			get 
			{ 
				// Supplement is its own string column at index 6; nothing ties its value to
				// SupplementName.
				return (string) _c1DataRow.GetFieldValueNotNull (
					FieldIndexSupplement); 
			}
			set 
			{ 
				_c1DataRow.SetFieldValue (FieldIndexSupplement, 
					(object) value); 
			}
		}
		public bool IsSupplementNull ()
		{ return _c1DataRow.IsFieldValueNull (FieldIndexSupplement); }
		public void SetSupplementNull ()
			{ _c1DataRow.SetFieldValueNull (FieldIndexSupplement); }

		// public static FieldName accessors
		public static string FieldNameSupplement
		{ get { return "Supplement"; }}


		//--------------------------------------------------------------
		// SupplementKey
		//--------------------------------------------------------------

		// public property accessors
		public int SupplementKey
		{
			get 
			{ 
				// Unboxes the last column, index 7; any non-int value throws.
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

		public SupplementEventTimingRow GetSupplementEventTimingRow ()
		{
			// Uses the "SupplementEventTiming - supEvent_supplement" relation and returns null
			// rather than a wrapper when that relation gives no parent.
			C1.Data.C1DataRow c1Row = _c1DataRow.GetParentRow (
				"SupplementEventTiming - supEvent_supplement");
			return c1Row == null ? null : new SupplementEventTimingRow (c1Row);
		}
}}
