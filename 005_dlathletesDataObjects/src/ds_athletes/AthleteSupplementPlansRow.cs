/*
 * Wraps one C1DataRow of the AthleteSupplementPlans rowset in the ds_athletes schema and exposes
 * five columns by ordinals 0 to 4: three integer keys, an active flag and notes. Obj checks the
 * schema and rowset name before wrapping, and the internal constructor skips that check.
 * GetAthletesRow climbs to the owning athlete through a relation name written as a literal in this
 * file.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects.ds_athletes
{
	public class AthleteSupplementPlansRow
	{
		private C1DataRow _c1DataRow;

		internal AthleteSupplementPlansRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row and for any row outside ds_athletes/AthleteSupplementPlans,
		/// so callers must test the result.
		/// </summary>
		public static AthleteSupplementPlansRow Obj(C1DataRow c1DataRow)
		{
			return ((c1DataRow != null) &&
				c1DataRow.CheckFullRowsetName("ds_athletes","AthleteSupplementPlans"))
				 ? new AthleteSupplementPlansRow(c1DataRow) 
				 : null;
		}

		public C1DataRow Row 
		{ 
			get { return _c1DataRow; }
		}

		public static string TableViewName { get { return "AthleteSupplementPlans"; } }	

		public Int32 AthleteSupplementPlanKey
		{
			get
			{
				// The (Int32) unboxing needs a boxed Int32 exactly; a boxed Int16 would throw
				// InvalidCastException.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsAthleteSupplementPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteSupplementPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteSupplementPlanKey{ get { return "AthleteSupplementPlanKey"; } }
		

		public Int32 AthleteKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(1);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameAthleteKey{ get { return "AthleteKey"; } }
		

		public Int32 SupplementPlanKey
		{
			get
			{
				// SupplementPlanKey at ordinal 2 is positional. If the rowset's column order
				// changes, this index must change with it.
				return (Int32)_c1DataRow.GetFieldValueNotNull(2);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsSupplementPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSupplementPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSupplementPlanKey{ get { return "SupplementPlanKey"; } }
		

		public Boolean ActiveFlag
		{
			get
			{
				// The Boolean cast unboxes and carries the same exact-type requirement as the
				// Int32 columns.
				return (Boolean)_c1DataRow.GetFieldValueNotNull(3);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameActiveFlag{ get { return "ActiveFlag"; } }
		

		public string Notes
		{
			get
			{
				// The string cast passes a null reference through unchanged, unlike the value-type
				// casts above.
				return (string)_c1DataRow.GetFieldValueNotNull(4);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameNotes{ get { return "Notes"; } }
		
		
		public AthletesRow GetAthletesRow()
		{
			// The inline literal matches the text of
			// AthletesRow.RelationNameAthletes___AthleteSupplementPlans in the DataSet namespace
			// but is not linked to it. Without a parent row the method returns null.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("Athletes - AthleteSupplementPlans");
			return ((c1DataRow == null) ? null : new AthletesRow(c1DataRow));
		}
	}
}
