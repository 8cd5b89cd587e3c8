/*
 * Wraps rows of four tables or views of the ds_SportEvents dataset in typed classes, each holding
 * one C1DataRow and reading and writing its columns by fixed ordinal position. A wrapper comes
 * either from the static Obj factory, which accepts only rows whose full rowset name matches the
 * class, or from an internal parent-row lookup. Each column gets a cast getter and setter, an
 * Is...Null test, a Set...Null method and a static FieldName string. Two of the classes also walk
 * up to a parent row by relation name. Every read and write goes straight to the underlying row,
 * so the wrappers keep no state of their own.
 */
using System;
using System.Data.SqlTypes;

// Written by C1DataObjects Dataset Generator
namespace lanlalin.DataObjects.ds_SportEvents
{
	#region SportEvent_CircumScoreRow
	/// <summary>
	/// Ten columns at ordinals 0 through 9 mix integer keys, descriptive strings and a float
	/// RangeFrom/RangeTo pair. Every accessor indexes by position rather than by name, so these
	/// ordinals must stay in step with the column order of the SportEvent_CircumScore rowset.
	/// </summary>
	public class SportEvent_CircumScoreRow
	{
		#region Internal
		/// <summary>
		/// Stores the row without the rowset-name check that Obj makes. Callers inside this
		/// assembly, such as the parent lookups in this file, must already know the row belongs to
		/// this table.
		/// </summary>
		internal SportEvent_CircumScoreRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		#endregion

		public static SportEvent_CircumScoreRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null instead of throwing when the row is null or belongs to another rowset.
			// For example, a row of ds_SportEvents.SportEvent_Circum fails CheckFullRowsetName
			// here and yields null, so callers must null-check the result.
			return (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_SportEvents", "SportEvent_CircumScore")) ? new SportEvent_CircumScoreRow(c1DataRow) : null;
		}

		/// <summary>
		/// The only field: every property reads or writes this row directly, so two wrappers over
		/// the same row see each other's changes.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		public static string TableViewName
		{
			get {return "SportEvent_CircumScore";}
		}
		public int SportEventCircumstanceKey
		{
			// Reads ordinal 0 and unboxes it as Int32, which needs the stored value to be exactly
			// an Int32. When the column may be null, call IsSportEventCircumstanceKeyNull before
			// reading.
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsSportEventCircumstanceKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		/// <summary>
		/// Storing a null has to go through this method because the int setter cannot carry one.
		/// </summary>
		public void SetSportEventCircumstanceKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSportEventCircumstanceKey
		{
			get {return "SportEventCircumstanceKey";}
		}
		public int CircumstanceScoreKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsCircumstanceScoreKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetCircumstanceScoreKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameCircumstanceScoreKey
		{
			get {return "CircumstanceScoreKey";}
		}
		public int CircumstanceKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsCircumstanceKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetCircumstanceKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameCircumstanceKey
		{
			get {return "CircumstanceKey";}
		}
		public int ScoreKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsScoreKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetScoreKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameScoreKey
		{
			get {return "ScoreKey";}
		}
		public string CircumstanceScoreDesc
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsCircumstanceScoreDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetCircumstanceScoreDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameCircumstanceScoreDesc
		{
			get {return "CircumstanceScoreDesc";}
		}
		public string CircumstanceDesc
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsCircumstanceDescNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetCircumstanceDescNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameCircumstanceDesc
		{
			get {return "CircumstanceDesc";}
		}
		public string ScoreDesc
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}
		public bool IsScoreDescNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		public void SetScoreDescNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameScoreDesc
		{
			get {return "ScoreDesc";}
		}
		/// <summary>
		/// Exposed as a string here, while SportEvent_CircumstanceScoreRow maps a column with the
		/// same field name as a double. Values need converting to move between the two classes.
		/// </summary>
		public string Circumstance_Score
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(7);}
			set {_c1DataRow.SetFieldValue(7, value);}
		}
		public bool IsCircumstance_ScoreNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		public void SetCircumstance_ScoreNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		public static string FieldNameCircumstance_Score
		{
			// The column name contains a space, unlike the property name, so this exact text must
			// be used wherever the column is addressed by name.
			get {return "Circumstance Score";}
		}
		public float RangeFrom
		{
			// Unboxes as Single, so the stored value must be boxed as float and not as any other
			// numeric type. RangeFrom sits at ordinal 8 here but at 6 in CircumstanceScoresRow, so
			// the same name does not mean the same position.
			get {return (System.Single)_c1DataRow.GetFieldValueNotNull(8);}
			set {_c1DataRow.SetFieldValue(8, value);}
		}
		public bool IsRangeFromNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}
		public void SetRangeFromNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}
		public static string FieldNameRangeFrom
		{
			get {return "RangeFrom";}
		}
		public float RangeTo
		{
			get {return (System.Single)_c1DataRow.GetFieldValueNotNull(9);}
			set {_c1DataRow.SetFieldValue(9, value);}
		}
		public bool IsRangeToNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}
		public void SetRangeToNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}
		public static string FieldNameRangeTo
		{
			get {return "RangeTo";}
		}

		/// <summary>
		/// Finds the parent through the relation named by the exact string below and wraps it with
		/// the internal constructor, skipping the Obj rowset check. Returns null when the row has
		/// no parent under that relation.
		/// </summary>
		public SportEventCircumstancesRow GetSportEventCircumstancesRow()
		{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("SportEventCircumstances - SportEvent_CircumScore");
			return (parentRow != null) ? new SportEventCircumstancesRow(parentRow) : null;
		}
	}
	#endregion SportEvent_CircumScoreRow

	#region SportEvent_CircumRow
	/// <summary>
	/// Two-column wrapper: an integer key at ordinal 0 and its description at ordinal 1, with no
	/// relation navigation.
	/// </summary>
	public class SportEvent_CircumRow
	{
		#region Internal
		internal SportEvent_CircumRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		#endregion

		public static SportEvent_CircumRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			return (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_SportEvents", "SportEvent_Circum")) ? new SportEvent_CircumRow(c1DataRow) : null;
		}

		private C1.Data.C1DataRow _c1DataRow;
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		public static string TableViewName
		{
			get {return "SportEvent_Circum";}
		}
		public int CircumstanceKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsCircumstanceKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetCircumstanceKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameCircumstanceKey
		{
			get {return "CircumstanceKey";}
		}
		public string CircumstanceDesc
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsCircumstanceDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetCircumstanceDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameCircumstanceDesc
		{
			get {return "CircumstanceDesc";}
		}

	}
	#endregion SportEvent_CircumRow

	#region SportEvent_CircumstanceScoreRow
	/// <summary>
	/// Four columns: an integer AthleteKey, an AthleteName string, an EventDate DateTime and, at
	/// ordinal 3, a double score.
	/// </summary>
	public class SportEvent_CircumstanceScoreRow
	{
		#region Internal
		internal SportEvent_CircumstanceScoreRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		#endregion

		public static SportEvent_CircumstanceScoreRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			return (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_SportEvents", "SportEvent_CircumstanceScore")) ? new SportEvent_CircumstanceScoreRow(c1DataRow) : null;
		}

		private C1.Data.C1DataRow _c1DataRow;
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		public static string TableViewName
		{
			get {return "SportEvent_CircumstanceScore";}
		}
		public int AthleteKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameAthleteKey
		{
			get {return "AthleteKey";}
		}
		public string AthleteName
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameAthleteName
		{
			get {return "AthleteName";}
		}
		public System.DateTime EventDate
		{
			// Unboxes as DateTime, so the field must hold a DateTime value; check IsEventDateNull
			// first when the field may be null.
			get {return (System.DateTime)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsEventDateNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetEventDateNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameEventDate
		{
			get {return "EventDate";}
		}
		public double Circumstance_Score
		{
			get {return (System.Double)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsCircumstance_ScoreNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetCircumstance_ScoreNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameCircumstance_Score
		{
			// The same spaced column name as in SportEvent_CircumScoreRow, though the value type
			// here is double rather than string.
			get {return "Circumstance Score";}
		}

	}
	#endregion SportEvent_CircumstanceScoreRow

	#region SportEvent_PlanInfoRow
	/// <summary>
	/// Five columns: three integer keys at ordinals 0 to 2 and two strings at 3 and 4, with a
	/// parent lookup into the SportEvents rowset.
	/// </summary>
	public class SportEvent_PlanInfoRow
	{
		#region Internal
		internal SportEvent_PlanInfoRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		#endregion

		public static SportEvent_PlanInfoRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			return (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_SportEvents", "SportEvent_PlanInfo")) ? new SportEvent_PlanInfoRow(c1DataRow) : null;
		}

		private C1.Data.C1DataRow _c1DataRow;
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		public static string TableViewName
		{
			get {return "SportEvent_PlanInfo";}
		}
		public int SportEventKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsSportEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetSportEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameSportEventKey
		{
			get {return "SportEventKey";}
		}
		public int SportPlanTimingKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsSportPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetSportPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameSportPlanTimingKey
		{
			get {return "SportPlanTimingKey";}
		}
		public int UOMKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsUOMKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetUOMKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameUOMKey
		{
			get {return "UOMKey";}
		}
		public string UOMDesc
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameUOMDesc
		{
			get {return "UOMDesc";}
		}
		public string Distance_UOM
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsDistance_UOMNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetDistance_UOMNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameDistance_UOM
		{
			// Spaced column name that differs from the Distance_UOM property, so use this text
			// verbatim for name-based access.
			get {return "Distance UOM";}
		}

		/// <summary>
		/// Resolves the parent by the literal relation name and wraps it without the Obj check.
		/// Returns null when no parent row exists.
		/// </summary>
		public SportEventsRow GetSportEventsRow()
		{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("SportEvents - SportEvent_PlanInfo");
			return (parentRow != null) ? new SportEventsRow(parentRow) : null;
		}
	}
	#endregion SportEvent_PlanInfoRow

}
