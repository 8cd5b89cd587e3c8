/*
 * Wraps one C1DataRow from the SportPlanTiming rowset and exposes its seven columns as typed
 * properties, read and written by column position 0 through 6 rather than by column name. Each
 * column has the same four members: a getter/setter pair, a null test, a null setter and a static
 * column-name constant. Obj is the public way in and refuses rows from any other rowset, while the
 * internal constructor serves sibling classes that already know what the row is. Navigation goes
 * up to the owning SportPlansRow through the relation name that class declares, and down to three
 * child collections through relation names declared here.
 */
using System.Data;
using C1.Data;
using System.Xml.Schema;

namespace lanlalin.DataObjects
{
	/// <summary>
	///Represents strong datatype DataRow class.
	/// </summary>
	public class SportPlanTimingRow
	{
		/// <exclude/>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// Performs no rowset check, so it must only receive rows known to come from
		/// SportPlanTiming, as SportPlansRow.GetSportPlanTimingRows and
		/// SportPlanTrainingRow.GetSportPlanTimingRow pass it.
		/// </summary>
		internal SportPlanTimingRow(C1.Data.C1DataRow c1row)
		{
			_c1DataRow = c1row;
		}

		public static SportPlanTimingRow Obj(C1.Data.C1DataRow row)
		{
			// Null comes back both for a null row and for a row from another rowset, so callers
			// must test the result before touching any property.
			if (row == null || !row.CheckFullRowsetName("", "SportPlanTiming"))
				return null;	// the C1DataRow does not belong to this typed data
			return new SportPlanTimingRow(row);
		}

		public C1.Data.C1DataRow Row 
		{ 
			get { return _c1DataRow; } 
		}

		public static string TableName 
		{ 
			get { return "SportPlanTiming"; } 
		}

		public int SportPlanTimingKey
		{
			// The index must equal the column's position in the rowset. The cast unboxes to int,
			// so a value stored as any other type throws InvalidCastException. Use
			// IsSportPlanTimingKeyNull to detect a null column before reading.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSportPlanTimingKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(0); 
		}

		public void SetSportPlanTimingKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSportPlanTimingKey
		{
			get { return "SportPlanTimingKey"; }
		}

		public int SportPlanKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSportPlanKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(1); 
		}

		public void SetSportPlanKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSportPlanKey
		{
			get { return "SportPlanKey"; }
		}

		public bool ActiveFlag
		{
			get { return (bool)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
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
			get { return "ActiveFlag"; }
		}

		public int DayNbr
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsDayNbrNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(3); 
		}

		public void SetDayNbrNull() 
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameDayNbr
		{
			get { return "DayNbr"; }
		}

		public int TimingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsTimingKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(4); 
		}

		public void SetTimingKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameTimingKey
		{
			get { return "TimingKey"; }
		}

		public string Notes
		{
			// A cast to string throws InvalidCastException when the stored value is not a string;
			// a null column should be detected with IsNotesNull.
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

		public int WeekPatternKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		public bool IsWeekPatternKeyNull() 
		{ 
			return _c1DataRow.IsFieldValueNull(6); 
		}

		public void SetWeekPatternKeyNull() 
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameWeekPatternKey
		{
			get { return "WeekPatternKey"; }
		}

		public SportPlansRow GetSportPlansRow()
		{
			// Uses the constant owned by SportPlansRow, the same name
			// SportPlansRow.GetSportPlanTimingRows walks downward, so one string serves both
			// directions. Null comes back when this row has no parent.
			C1DataRow parentRow = _c1DataRow.GetParentRow(SportPlansRow.RelationNameSportPlans___SportPlanTiming);
			if (parentRow == null)
				return null;
			return new SportPlansRow(parentRow);
		}

		public SportEventsRow[] GetSportEventsRows()
		{
			// Each child is wrapped in the order GetChildRows returns it, so the typed array
			// matches the raw array in length and order. For example, two child rows give a
			// two-element array whose element 0 wraps rows[0].
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSportPlanTiming___SportEvents);
			int length = rows.Length;
			SportEventsRow[] typedRows = new SportEventsRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportEventsRow(rows[i]);
			}
			return typedRows;
		}

		/// <summary>
		/// Like every relation constant in these classes, the name has the form "Parent - Child".
		/// </summary>
		public static string RelationNameSportPlanTiming___SportEvents
		{ 
			get { return "SportPlanTiming - SportEvents"; } 
		}

		public SportPlan_TimingInfoRow[] GetSportPlan_TimingInfoRows()
		{
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSportPlanTiming___SportPlan_TimingInfo);
			int length = rows.Length;
			SportPlan_TimingInfoRow[] typedRows = new SportPlan_TimingInfoRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportPlan_TimingInfoRow(rows[i]);
			}
			return typedRows;
		}

		public static string RelationNameSportPlanTiming___SportPlan_TimingInfo
		{ 
			get { return "SportPlanTiming - SportPlan_TimingInfo"; } 
		}

		public SportPlanTrainingRow[] GetSportPlanTrainingRows()
		{
			C1DataRow[] rows = _c1DataRow.GetChildRows(RelationNameSportPlanTiming___SportPlanTraining);
			int length = rows.Length;
			SportPlanTrainingRow[] typedRows = new SportPlanTrainingRow[length];
			for (int i = 0; i < length; i++)
			{
				typedRows[i] = new SportPlanTrainingRow(rows[i]);
			}
			return typedRows;
		}

		/// <summary>
		/// SportPlanTrainingRow.GetSportPlanTimingRow passes this same constant to GetParentRow.
		/// Changing the string therefore affects lookups in both directions.
		/// </summary>
		public static string RelationNameSportPlanTiming___SportPlanTraining
		{ 
			get { return "SportPlanTiming - SportPlanTraining"; } 
		}
	}
}
