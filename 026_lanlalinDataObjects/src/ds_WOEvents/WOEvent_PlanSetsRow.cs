/*
 * Wraps one C1DataRow from the WOEvent_PlanSets table view and maps its ten columns, ordinals 0 to
 * 9, to typed properties, each with IsXNull, SetXNull and a FieldName constant. Nothing is cached:
 * every getter reads and every setter writes the underlying row at once, so changes show through
 * Row and through any other wrapper on the same row. GetWOEventExercisesRow climbs to the parent
 * exercise row, the reverse of WOEventExercisesRow.GetWOEvent_PlanSetsRows.
 */
using C1.Data;

namespace lanlalin.DataObjects.ds_WOEvents
{
	public class WOEvent_PlanSetsRow
	{
		/// <summary>
		/// The one row that every property, null test and relationship call reads and writes.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal WOEvent_PlanSetsRow(C1DataRow r)
		{
			_c1DataRow = r;
		}

		public static WOEvent_PlanSetsRow Obj(C1DataRow r)
		{
			// make sure this table exists in same DataView as this row (table was not removed)
			return r != null && r.CheckFullRowsetName("ds_WOEvents", "WOEvent_PlanSets")
			? new WOEvent_PlanSetsRow(r) : null;
		}

		//A C1.Data.C1DataRow see C1.Data for more information
		public C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "WOEvent_PlanSets"; }
		}

		#region Properties

		//int
		public int WOPlanSetKey
		{
			// Column 0 is unboxed as int; test IsWOPlanSetKeyNull first when the key may be empty,
			// because the getter has no way to report a null.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsWOPlanSetKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetWOPlanSetKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameWOPlanSetKey
		{
			get { return "WOPlanSetKey"; }
		}


		//int
		public int WOEventExerciseKey
		{
			// WOEventExerciseKey sits at ordinal 1 here but at ordinal 0 in WOEventExercisesRow
			// and WOevent_ExerciseInfoRow, so indexes cannot be copied from one row class to
			// another.
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsWOEventExerciseKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetWOEventExerciseKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameWOEventExerciseKey
		{
			get { return "WOEventExerciseKey"; }
		}


		//int
		public int MaxLoadExerKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsMaxLoadExerKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetMaxLoadExerKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameMaxLoadExerKey
		{
			get { return "MaxLoadExerKey"; }
		}


		//string
		public string EquipmentDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsEquipmentDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetEquipmentDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameEquipmentDesc
		{
			get { return "EquipmentDesc"; }
		}


		//string
		public string ExerciseDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsExerciseDescNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetExerciseDescNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameExerciseDesc
		{
			get { return "ExerciseDesc"; }
		}


		//string
		public string Equipment_Exercise
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set { _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsEquipment_ExerciseNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetEquipment_ExerciseNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameEquipment_Exercise
		{
			// The column name keeps its space, "Equipment Exercise", unlike the property name; use
			// this constant for name-based access.
			get { return "Equipment Exercise"; }
		}


		//int
		public int WOplanSet
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(6); }
			set { _c1DataRow.SetFieldValue(6, value); }
		}

		public bool IsWOplanSetNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetWOplanSetNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameWOplanSet
		{
			get { return "WOplanSet"; }
		}


		//string
		public string IntensityDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(7); }
			set { _c1DataRow.SetFieldValue(7, value); }
		}

		public bool IsIntensityDescNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetIntensityDescNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameIntensityDesc
		{
			get { return "IntensityDesc"; }
		}


		//int
		public int RepsToFail
		{
			// RepsToFail is unboxed from ordinal 8 as int, so the column must hold a boxed int.
			get { return (int)_c1DataRow.GetFieldValueNotNull(8); }
			set { _c1DataRow.SetFieldValue(8, value); }
		}

		public bool IsRepsToFailNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetRepsToFailNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameRepsToFail
		{
			get { return "RepsToFail"; }
		}


		//int
		public int WOplanRest
		{
			// WOplanRest is the last column, ordinal 9; adding columns to the view without
			// updating these indexes would move it.
			get { return (int)_c1DataRow.GetFieldValueNotNull(9); }
			set { _c1DataRow.SetFieldValue(9, value); }
		}

		public bool IsWOplanRestNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetWOplanRestNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameWOplanRest
		{
			get { return "WOplanRest"; }
		}


		#endregion

		#region Relationships

		public WOEventExercisesRow GetWOEventExercisesRow()
		{
			// Uses the same relation literal that the parent class uses for its children; if
			// GetParentRow gives null, null is returned and no wrapper is built.
			C1DataRow r = _c1DataRow.GetParentRow("WOEventExercises - WOEvent_PlanSets");
			return r == null ? null : new WOEventExercisesRow(r);
		}

		#endregion
	}
}
