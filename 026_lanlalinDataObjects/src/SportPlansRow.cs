/*
 * Wraps one row of the SportPlans rowset, exposing six columns by position and navigating to four
 * child collections and one parent. Each Get...Rows method fetches child C1DataRows by relation
 * name and wraps every one in the matching typed class, keeping order and count. The relation
 * constants declared here are also what SportPlanTimingRow and SportPlan_TrainingRow pass to
 * GetParentRow, so one string serves both directions. The parent SportsRow is reached through the
 * constant SportsRow declares.
 */
using System.Data;
using C1.Data;
using System.Xml.Schema;

namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong datatype DataRow class.
	/// </summary>
	public class SportPlansRow
	{
		/// <exclude/>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// Skips the rowset check that Obj performs. It is used by SportsRow.GetSportPlansRows and
		/// by the child classes' parent lookups, which already know the row's rowset.
		/// </summary>
		internal SportPlansRow(C1.Data.C1DataRow c1row)
		{
			_c1DataRow = c1row;
		}

		public static SportPlansRow Obj(C1.Data.C1DataRow row)
		{
			// Null comes back for a null row and for any row outside the SportPlans rowset, so
			// callers must test the result.
			if (row == null || !row.CheckFullRowsetName("", "SportPlans"))
				return null;	// the C1DataRow does not belong to this typed data
			return new SportPlansRow(row);
		}

		public C1.Data.C1DataRow Row 
		{ 
			get { return _c1DataRow; } 
		}

		public static string TableName 
		{ 
			get { return "SportPlans"; } 
		}

		public int SportPlanKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSportPlanKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(0); 
		}

		public void SetSportPlanKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSportPlanKey
		{
			get { return "SportPlanKey"; }
		}

		public int SportKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSportKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(1); 
		}

		public void SetSportKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSportKey
		{
			get { return "SportKey"; }
		}

		public string SportPlanName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsSportPlanNameNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(2); 
		}

		public void SetSportPlanNameNull() 
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSportPlanName
		{
			get { return "SportPlanName"; }
		}

		public bool ActiveFlag
		{
			// Unboxes to bool, so a value stored as any other type throws InvalidCastException.
			get { return (bool)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsActiveFlagNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(3); 
		}

		public void SetActiveFlagNull() 
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameActiveFlag
		{
			get { return "ActiveFlag"; }
		}

		public int WeekFrequencyKey
		{
			// Only the integer key is exposed. No method here follows it to a
			// SportPlan_WeekFrequencyRow.
			get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsWeekFrequencyKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(4); 
		}

		public void SetWeekFrequencyKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameWeekFrequencyKey
		{
			get { return "WeekFrequencyKey"; }
		}

		public int DistanceUOMKey
		{
			// As with WeekFrequencyKey, no navigation method is defined for this key, so callers
			// look up the unit row themselves.
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsDistanceUOMKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(5); 
		}

		public void SetDistanceUOMKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameDistanceUOMKey
		{
			get { return "DistanceUOMKey"; }
		}

		public AthleteSportPlansRow[] GetAthleteSportPlansRows()
		{
			// The typed array keeps the length and order of the raw child rows. For example, three
			// linked athlete plans give elements 0 to 2 wrapping rows[0] to rows[2].
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSportPlans___AthleteSportPlans);
			int length = rows.Length;
			AthleteSportPlansRow[] typedRows = new AthleteSportPlansRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new AthleteSportPlansRow(rows[i]);
			}
			return typedRows;
		}

		public static string RelationNameSportPlans___AthleteSportPlans
		{ 
			get { return "SportPlans - AthleteSportPlans"; } 
		}

		public SportPlan_PatternRow[] GetSportPlan_PatternRows()
		{
			// Same wrapping pattern as the other child lookups. Only the relation name and the
			// wrapper type change.
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSportPlans___SportPlan_Pattern);
			int length = rows.Length;
			SportPlan_PatternRow[] typedRows = new SportPlan_PatternRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportPlan_PatternRow(rows[i]);
			}
			return typedRows;
		}

		public static string RelationNameSportPlans___SportPlan_Pattern
		{ 
			get { return "SportPlans - SportPlan_Pattern"; } 
		}

		public SportPlan_TrainingRow[] GetSportPlan_TrainingRows()
		{
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSportPlans___SportPlan_Training);
			int length = rows.Length;
			SportPlan_TrainingRow[] typedRows = new SportPlan_TrainingRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportPlan_TrainingRow(rows[i]);
			}
			return typedRows;
		}

		/// <summary>
		/// SportPlan_TrainingRow.GetSportPlansRow passes this constant to GetParentRow. Editing the
		/// string changes the lookup from both sides.
		/// </summary>
		public static string RelationNameSportPlans___SportPlan_Training
		{ 
			get { return "SportPlans - SportPlan_Training"; } 
		}

		public SportPlanTimingRow[] GetSportPlanTimingRows()
		{
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSportPlans___SportPlanTiming);
			int length = rows.Length;
			SportPlanTimingRow[] typedRows = new SportPlanTimingRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportPlanTimingRow(rows[i]);
			}
			return typedRows;
		}

		/// <summary>
		/// SportPlanTimingRow.GetSportPlansRow uses this name for the upward lookup, so it must
		/// stay identical to the relation used here.
		/// </summary>
		public static string RelationNameSportPlans___SportPlanTiming
		{ 
			get { return "SportPlans - SportPlanTiming"; } 
		}

		public SportsRow GetSportsRow()
		{
			// Null comes back when the plan has no linked SportsRow.
			C1DataRow parentRow = _c1DataRow.GetParentRow(SportsRow.RelationNameSports___SportPlans);
			if (parentRow == null)
				return null;
			return new SportsRow(parentRow);
		}
	}
}
