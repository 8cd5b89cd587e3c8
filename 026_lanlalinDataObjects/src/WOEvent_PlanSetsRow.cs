namespace lanlalin.DataObjects
{
	
	public class WOEvent_PlanSetsRow
	{
		
		/// <summary>
		/// Shared with anyone else holding the row, so writes made through this wrapper are seen by
		/// other wrappers of the same row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOEvent_PlanSetsRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null for a null row or for a row from a rowset other than WOEvent_PlanSets;
		/// matching rows are wrapped.
		/// </summary>
		public static WOEvent_PlanSetsRow Obj(C1.Data.C1DataRow row)
		{
			if ((row == null) || row.CheckFullRowsetName("", "WOEvent_PlanSets") == false)
				return null;
			return new WOEvent_PlanSetsRow(row);
		}
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		public static string TableName
		{
			get
			{
				return "WOEvent_PlanSets";
			}
		}
		
		// Pattern for the column WOPlanSetKey
		public int WOPlanSetKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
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
			get
			{
				return "WOPlanSetKey";
			}
		}
		
		// Pattern for the column WOEventExerciseKey
		public int WOEventExerciseKey
		{
			get
			{
				// Column 1 is unboxed to int; when the row may have no WOEventExerciseKey, test
				// IsWOEventExerciseKeyNull before reading.
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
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
			get
			{
				return "WOEventExerciseKey";
			}
		}
		
		// Pattern for the column MaxLoadExerKey
		public int MaxLoadExerKey
		{
			get
			{
				// MaxLoadExerKey is at ordinal 2 here, unlike ordinal 0 in WOEvent_PlanExerciseRow
				// and 5 in WOEventExercisesRow; each class's indexes follow its own rowset.
				return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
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
			get
			{
				return "MaxLoadExerKey";
			}
		}
		
		// Pattern for the column EquipmentDesc
		public string EquipmentDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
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
			get
			{
				return "EquipmentDesc";
			}
		}
		
		// Pattern for the column ExerciseDesc
		public string ExerciseDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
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
			get
			{
				return "ExerciseDesc";
			}
		}
		
		// Pattern for the column Equipment Exercise
		public string Equipment_Exercise
		{
			get
			{
				// As in WOEvent_PlanExerciseRow, the underscore in the property stands where the
				// column name, returned by FieldNameEquipment_Exercise, has a space.
				return ((string)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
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
			get
			{
				return "Equipment Exercise";
			}
		}
		
		// Pattern for the column WOplanSet
		public int WOplanSet
		{
			get
			{
				// Column 6 is unboxed to int, so the stored object must be an int.
				return ((int)(_c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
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
			get
			{
				return "WOplanSet";
			}
		}
		
		// Pattern for the column IntensityDesc
		public string IntensityDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(7)));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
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
			get
			{
				return "IntensityDesc";
			}
		}
		
		// Pattern for the column RepsToFail
		public int RepsToFail
		{
			get
			{
				// Column 8, unboxed to int; a null field must be tested with IsRepsToFailNull
				// rather than read.
				return ((int)(_c1DataRow.GetFieldValueNotNull(8)));
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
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
			get
			{
				return "RepsToFail";
			}
		}
		
		// Pattern for the column WOplanRest
		public int WOplanRest
		{
			get
			{
				// The last column, ordinal 9; any column added ahead of it in the rowset would
				// shift this index.
				return ((int)(_c1DataRow.GetFieldValueNotNull(9)));
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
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
			get
			{
				return "WOplanRest";
			}
		}
		
		/// <summary>
		/// Uses the same relation name that WOEventExercisesRow uses to list its plan sets; returns
		/// null when no parent is linked, and wraps the parent with the constructor, so no rowset
		/// name check is done.
		/// </summary>
		public WOEventExercisesRow GetWOEventExercisesRow()
		{
			C1.Data.C1DataRow r;
			r = Row.GetParentRow("WOEventExercises - WOEvent_PlanSets");
			if ((r == null))
				return null;
			return new WOEventExercisesRow(r);
		}
	}
}
