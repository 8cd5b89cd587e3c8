/*
 * Gives typed access to one row of the SportPlanTraining rowset, reading and writing its six
 * columns by position through the wrapped C1DataRow. Every column has a typed property, a null
 * test, a null setter and a static column-name constant. Obj checks that a row belongs to this
 * rowset before wrapping it. The row links up to a SportPlanTimingRow and a SportTrainingRow, and
 * down to its SportEventResults children.
 */
using System.Data;
using C1.Data;
using System.Xml.Schema;

namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong datatype DataRow class.
	/// </summary>
	public class SportPlanTrainingRow
	{
		/// <exclude/>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// No rowset check is made here. Only callers that already hold a SportPlanTraining row
		/// should use it, as SportPlanTimingRow.GetSportPlanTrainingRows does.
		/// </summary>
		internal SportPlanTrainingRow(C1.Data.C1DataRow c1row)
		{
			_c1DataRow = c1row;
		}

		public static SportPlanTrainingRow Obj(C1.Data.C1DataRow row)
		{
			// Callers must expect null: it comes back for a null row and for a row from any other
			// rowset, instead of an exception.
			if (row == null || !row.CheckFullRowsetName("", "SportPlanTraining"))
				return null;	// the C1DataRow does not belong to this typed data
			return new SportPlanTrainingRow(row);
		}

		public C1.Data.C1DataRow Row 
		{ 
			get { return _c1DataRow; } 
		}

		public static string TableName 
		{ 
			get { return "SportPlanTraining"; } 
		}

		public int SportPlanTrainingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSportPlanTrainingKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(0); 
		}

		public void SetSportPlanTrainingKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSportPlanTrainingKey
		{
			get { return "SportPlanTrainingKey"; }
		}

		public int SportPlanTimingKey
		{
			// Column positions are fixed per class. Here SportPlanTimingKey sits at position 1,
			// whereas SportPlanTimingRow keeps it at position 0, so indexes must never be copied
			// between row classes.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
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
			get { return "SportPlanTimingKey"; }
		}

		public int SeqNbr
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsSeqNbrNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(2); 
		}

		public void SetSeqNbrNull() 
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSeqNbr
		{
			get { return "SeqNbr"; }
		}

		public int SportTrainingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsSportTrainingKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(3); 
		}

		public void SetSportTrainingKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameSportTrainingKey
		{
			get { return "SportTrainingKey"; }
		}

		public bool ActiveFlag
		{
			get { return (bool)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsActiveFlagNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(4); 
		}

		public void SetActiveFlagNull() 
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameActiveFlag
		{
			get { return "ActiveFlag"; }
		}

		public string Notes
		{
			// The cast throws InvalidCastException for a non-string value. Check IsNotesNull first
			// when the column may be null.
			get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsNotesNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(5); 
		}

		public void SetNotesNull() 
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}

		public SportPlanTimingRow GetSportPlanTimingRow()
		{
			// Uses the relation constant declared on SportPlanTimingRow, the same one
			// SportPlanTimingRow.GetSportPlanTrainingRows uses to list this row. Null comes back
			// when no parent is linked.
			C1DataRow parentRow = _c1DataRow.GetParentRow(SportPlanTimingRow.RelationNameSportPlanTiming___SportPlanTraining);
			if (parentRow == null)
				return null;
			return new SportPlanTimingRow(parentRow);
		}

		public SportEventResultsRow[] GetSportEventResultsRows()
		{
			// Wraps each child in order. For example, three SportEventResults rows yield a
			// three-element array whose indexes line up with the raw rows.
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSportPlanTraining___SportEventResults);
			int length = rows.Length;
			SportEventResultsRow[] typedRows = new SportEventResultsRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportEventResultsRow(rows[i]);
			}
			return typedRows;
		}

		public static string RelationNameSportPlanTraining___SportEventResults
		{ 
			get { return "SportPlanTraining - SportEventResults"; } 
		}

		public SportTrainingRow GetSportTrainingRow()
		{
			// The relation name is given as a literal here rather than through a constant. A
			// rename of that relation has to be edited in this string by hand.
			C1DataRow parentRow = _c1DataRow.GetParentRow("SportTraining - SportPlanTraining");
			if (parentRow == null)
				return null;
			return new SportTrainingRow(parentRow);
		}
	}
}
