/*
 * Wraps one C1DataRow of the AthleteSportPlans rowset in the ds_athletes schema and exposes four
 * columns by ordinals 0 to 3: its own key, the athlete key, the sport plan key and an active flag.
 * Obj accepts only rows whose full rowset name is ds_athletes/AthleteSportPlans. GetAthletesRow
 * follows AthleteKey to the owning athlete using a relation name written inline as a literal, not
 * read from a shared property.
 */
using System;
using C1.Data;

namespace dl_athletes.DataObjects.ds_athletes
{
	public class AthleteSportPlansRow
	{
		private C1DataRow _c1DataRow;

		internal AthleteSportPlansRow(C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// The schema name checked here is "ds_athletes", not "DataSet". A DataSet-schema row is
		/// rejected and null is returned.
		/// </summary>
		public static AthleteSportPlansRow Obj(C1DataRow c1DataRow)
		{
			return ((c1DataRow != null) &&
				c1DataRow.CheckFullRowsetName("ds_athletes","AthleteSportPlans"))
				 ? new AthleteSportPlansRow(c1DataRow) 
				 : null;
		}

		public C1DataRow Row 
		{ 
			get { return _c1DataRow; }
		}

		public static string TableViewName { get { return "AthleteSportPlans"; } }	

		public Int32 AthleteSportPlanKey
		{
			get
			{
				// Unboxing to Int32 throws InvalidCastException if the field holds any other boxed
				// type.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsAthleteSportPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteSportPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteSportPlanKey{ get { return "AthleteSportPlanKey"; } }
		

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
		

		public Int32 SportPlanKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(2);
			
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsSportPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSportPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSportPlanKey{ get { return "SportPlanKey"; } }
		

		public Boolean ActiveFlag
		{
			get
			{
				// The Boolean unboxing needs a boxed Boolean exactly. Use IsActiveFlagNull to
				// detect a null column.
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
		
		
		public AthletesRow GetAthletesRow()
		{
			// The literal "Athletes - AthleteSportPlans" must equal the relation's name for
			// GetParentRow to find it. Because it is inline, renaming the relation elsewhere will
			// not update it. AthletesRow here resolves from this file's namespace and usings,
			// which do not include dl_athletes.DataObjects.DataSet.
			C1DataRow c1DataRow = _c1DataRow.GetParentRow("Athletes - AthleteSportPlans");
			return ((c1DataRow == null) ? null : new AthletesRow(c1DataRow));
		}
	}
}
