/*
 * Wraps one C1DataRow from the WOEvent_PlanExercise table view and maps its eight columns,
 * ordinals 0 to 7, to typed properties. Each column also has a null test, a null setter and a
 * field-name constant. Reads and writes go straight to the shared row with no caching. The only
 * relationship goes up to the owning WOEventsRow through the "WOEvents - WOEvent_PlanExercise"
 * relation.
 */
using C1.Data;

namespace lanlalin.DataObjects.ds_WOEvents
{
	public class WOEvent_PlanExerciseRow
	{
		private C1DataRow _c1DataRow;

		/// <summary>
		/// This constructor does no checks; outside callers go through Obj, which returns null for
		/// a null row or a row from another view.
		/// </summary>
		internal WOEvent_PlanExerciseRow(C1DataRow r)
		{
			_c1DataRow = r;
		}

		public static WOEvent_PlanExerciseRow Obj(C1DataRow r)
		{
			// make sure this table exists in same DataView as this row (table was not removed)
			return r != null && r.CheckFullRowsetName("ds_WOEvents", "WOEvent_PlanExercise")
			? new WOEvent_PlanExerciseRow(r) : null;
		}

		//A C1.Data.C1DataRow see C1.Data for more information
		public C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "WOEvent_PlanExercise"; }
		}

		#region Properties

		//int
		public int WOEventKey
		{
			// Ordinals are fixed per view: WOEventKey is column 0 here. If the view's column order
			// changes, this getter and setter reach a different field. The cast throws unless the
			// value is a boxed int.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsWOEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetWOEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameWOEventKey
		{
			get { return "WOEventKey"; }
		}


		//int
		public int WOplanTimingKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsWOplanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetWOplanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameWOplanTimingKey
		{
			get { return "WOplanTimingKey"; }
		}


		//string
		public string EquipmentDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsEquipmentDescNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetEquipmentDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameEquipmentDesc
		{
			get { return "EquipmentDesc"; }
		}


		//string
		public string ExerciseDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsExerciseDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetExerciseDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameExerciseDesc
		{
			get { return "ExerciseDesc"; }
		}


		//string
		public string Equipment_Exercise
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsEquipment_ExerciseNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetEquipment_ExerciseNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameEquipment_Exercise
		{
			// The stored column name has a space, "Equipment Exercise", so lookups by name must
			// use this constant and not the property name Equipment_Exercise.
			get { return "Equipment Exercise"; }
		}


		//int
		public int MaxLoadExerKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsMaxLoadExerKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetMaxLoadExerKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameMaxLoadExerKey
		{
			get { return "MaxLoadExerKey"; }
		}


		//int
		public int MaxLoad
		{
			// MaxLoad is unboxed as int at ordinal 6; a boxed decimal or double here throws
			// InvalidCastException.
			get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		public bool IsMaxLoadNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetMaxLoadNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameMaxLoad
		{
			get { return "MaxLoad"; }
		}


		//int
		public int TestGroupSubjectKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

		public bool IsTestGroupSubjectKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetTestGroupSubjectKeyNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameTestGroupSubjectKey
		{
			get { return "TestGroupSubjectKey"; }
		}


		#endregion

		#region Relationships

		public WOEventsRow GetWOEventsRow()
		{
			// The relation name must match the one defined on the WOEvents side character for
			// character; a null parent comes back as null.
			C1DataRow r = _c1DataRow.GetParentRow("WOEvents - WOEvent_PlanExercise");
			return r == null ? null : new WOEventsRow(r);
		}

		#endregion
	}
}
