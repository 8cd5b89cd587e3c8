/*
 * Wraps rows of the ds_circumstances dataset: a Circumstances master table, its CircumstanceScores
 * detail rows and a two-column Circum_Score table. Each wrapper holds one C1DataRow and maps
 * columns by ordinal position, with a cast getter, setter, null test, null setter and field-name
 * string per column. Master and detail navigate both ways through the relation named
 * "Circumstances - CircumstanceScores". The master returns a wrapped array of its child rows, and
 * the detail returns its parent or null. Obj is the checked entry point, while navigation uses the
 * internal constructors directly.
 */
using System;
using System.Data.SqlTypes;

// Written by C1DataObjects Dataset Generator
namespace lanlalin.DataObjects.ds_circumstances
{
	#region CircumstancesRow
	/// <summary>
	/// Three columns: key at ordinal 0, description at 1 and an ActiveFlag boolean at 2, plus
	/// navigation to child score rows.
	/// </summary>
	public class CircumstancesRow
	{
		#region Internal
		internal CircumstancesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		#endregion

		/// <summary>
		/// Yields null for a null row or for any row whose full rowset name is not
		/// ds_circumstances.Circumstances.
		/// </summary>
		public static CircumstancesRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			return (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_circumstances", "Circumstances")) ? new CircumstancesRow(c1DataRow) : null;
		}

		private C1.Data.C1DataRow _c1DataRow;
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		public static string TableViewName
		{
			get {return "Circumstances";}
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
		public bool ActiveFlag
		{
			// Unboxes as Boolean, and a bool cannot represent a null. Detect a null ActiveFlag
			// with IsActiveFlagNull and store one with SetActiveFlagNull.
			get {return (System.Boolean)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameActiveFlag
		{
			get {return "ActiveFlag";}
		}

		#region RelationName
		/// <summary>
		/// Returns the same text that GetCircumstanceScoresRows and
		/// CircumstanceScoresRow.GetCircumstancesRow pass as literals. Renaming the relation means
		/// changing all three places.
		/// </summary>
		public static string RelationNameCircumstances___CircumstanceScores
		{
			get {return "Circumstances - CircumstanceScores";}
		}
		#endregion


		#region GetCircumstanceScoresRows
		/// <summary>
		/// Wraps each child row returned for the relation in a new CircumstanceScoresRow and keeps
		/// their order. For example, three child rows give an array of length 3 whose element i
		/// wraps c1DataRows[i]. These wrappers are built without the Obj rowset check.
		/// </summary>
		public CircumstanceScoresRow[] GetCircumstanceScoresRows()
		{
			C1.Data.C1DataRow[] c1DataRows = _c1DataRow.GetChildRows("Circumstances - CircumstanceScores");
			int len = c1DataRows.Length;
			CircumstanceScoresRow[] rows = new CircumstanceScoresRow[len];
			for (int i = 0; i < len; i++) rows[i] = new CircumstanceScoresRow(c1DataRows[i]);

			return rows;
		}
		#endregion

	}
	#endregion CircumstancesRow

	#region CircumstanceScoresRow
	/// <summary>
	/// Eight columns: keys at ordinals 0 to 2, a description at 3, DefaultFlag and ActiveFlag
	/// booleans at 4 and 5, and a float RangeFrom/RangeTo pair at 6 and 7.
	/// </summary>
	public class CircumstanceScoresRow
	{
		#region Internal
		internal CircumstanceScoresRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		#endregion

		public static CircumstanceScoresRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			return (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_circumstances", "CircumstanceScores")) ? new CircumstanceScoresRow(c1DataRow) : null;
		}

		private C1.Data.C1DataRow _c1DataRow;
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		public static string TableViewName
		{
			get {return "CircumstanceScores";}
		}
		public int CircumstanceScoreKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsCircumstanceScoreKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetCircumstanceScoreKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameCircumstanceScoreKey
		{
			get {return "CircumstanceScoreKey";}
		}
		public int CircumstanceKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsCircumstanceKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetCircumstanceKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameCircumstanceKey
		{
			get {return "CircumstanceKey";}
		}
		public int ScoreKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsScoreKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetScoreKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameScoreKey
		{
			get {return "ScoreKey";}
		}
		public string CircumstanceScoreDesc
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsCircumstanceScoreDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		public void SetCircumstanceScoreDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		public static string FieldNameCircumstanceScoreDesc
		{
			get {return "CircumstanceScoreDesc";}
		}
		public bool DefaultFlag
		{
			// Unboxes as Boolean; test IsDefaultFlagNull first when the field may be null.
			get {return (System.Boolean)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsDefaultFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		public void SetDefaultFlagNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		public static string FieldNameDefaultFlag
		{
			get {return "DefaultFlag";}
		}
		public bool ActiveFlag
		{
			get {return (System.Boolean)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		public static string FieldNameActiveFlag
		{
			get {return "ActiveFlag";}
		}
		public float RangeFrom
		{
			// Unboxes as Single, so the value must be stored as a float for the cast to succeed.
			// The pair sits at ordinals 6 and 7 here, not 8 and 9 as in SportEvent_CircumScoreRow.
			get {return (System.Single)_c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}
		public bool IsRangeFromNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		public void SetRangeFromNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		public static string FieldNameRangeFrom
		{
			get {return "RangeFrom";}
		}
		public float RangeTo
		{
			get {return (System.Single)_c1DataRow.GetFieldValueNotNull(7);}
			set {_c1DataRow.SetFieldValue(7, value);}
		}
		public bool IsRangeToNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}
		public void SetRangeToNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}
		public static string FieldNameRangeTo
		{
			get {return "RangeTo";}
		}

		/// <summary>
		/// The inverse of GetCircumstanceScoresRows, using the same relation name. Returns null
		/// when the row has no parent.
		/// </summary>
		public CircumstancesRow GetCircumstancesRow()
		{
			C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow("Circumstances - CircumstanceScores");
			return (parentRow != null) ? new CircumstancesRow(parentRow) : null;
		}
	}
	#endregion CircumstanceScoresRow

	#region Circum_ScoreRow
	/// <summary>
	/// Two-column wrapper with the key at ordinal 0 and its description at 1, and no relation
	/// navigation.
	/// </summary>
	public class Circum_ScoreRow
	{
		#region Internal
		internal Circum_ScoreRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		#endregion

		public static Circum_ScoreRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			return (c1DataRow != null && c1DataRow.CheckFullRowsetName("ds_circumstances", "Circum_Score")) ? new Circum_ScoreRow(c1DataRow) : null;
		}

		private C1.Data.C1DataRow _c1DataRow;
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}
		public static string TableViewName
		{
			get {return "Circum_Score";}
		}
		public int ScoreKey
		{
			get {return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsScoreKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetScoreKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameScoreKey
		{
			get {return "ScoreKey";}
		}
		public string ScoreDesc
		{
			get {return (System.String)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsScoreDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetScoreDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameScoreDesc
		{
			get {return "ScoreDesc";}
		}

	}
	#endregion Circum_ScoreRow

}
