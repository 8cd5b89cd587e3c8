namespace lanlalin.DataObjects
{
	
	public class WOEvent_PlanExerciseRow
	{
		
		/// <summary>
		/// The only state: every property and the parent lookup act on this row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		internal WOEvent_PlanExerciseRow(C1.Data.C1DataRow row)
		{
			_c1DataRow = row;
		}
		
		/// <summary>
		/// Returns null for a null row or for a row whose rowset is not WOEvent_PlanExercise; only
		/// a matching row is wrapped.
		/// </summary>
		public static WOEvent_PlanExerciseRow Obj(C1.Data.C1DataRow row)
		{
			if ((row == null) || row.CheckFullRowsetName("", "WOEvent_PlanExercise") == false)
				return null;
			return new WOEvent_PlanExerciseRow(row);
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
				return "WOEvent_PlanExercise";
			}
		}
		
		// Pattern for the column MaxLoadExerKey
		public int MaxLoadExerKey
		{
			get
			{
				// MaxLoadExerKey sits at ordinal 0 here but at ordinal 5 in WOEventExercisesRow,
				// so the indexes belong to each rowset and cannot be carried between classes.
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		public bool IsMaxLoadExerKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		public void SetMaxLoadExerKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		public static string FieldNameMaxLoadExerKey
		{
			get
			{
				return "MaxLoadExerKey";
			}
		}
		
		// Pattern for the column WOEventKey
		public int WOEventKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		public bool IsWOEventKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		public void SetWOEventKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		public static string FieldNameWOEventKey
		{
			get
			{
				return "WOEventKey";
			}
		}
		
		// Pattern for the column WOplanTimingKey
		public int WOplanTimingKey
		{
			get
			{
				// Column 2 is unboxed to int; when a row may lack a timing key, check
				// IsWOplanTimingKeyNull before reading.
				return ((int)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		public bool IsWOplanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		public void SetWOplanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		public static string FieldNameWOplanTimingKey
		{
			get
			{
				return "WOplanTimingKey";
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
			// The property uses an underscore but the column name, as FieldNameEquipment_Exercise
			// returns it, has a space; code that looks the column up by name must use that string,
			// not the property name.
			get
			{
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
		
		// Pattern for the column MaxLoad
		public int MaxLoad
		{
			get
			{
				// Unboxed to int, so the stored value at ordinal 6 must be an int and not another
				// numeric type.
				return ((int)(_c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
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
			get
			{
				return "MaxLoad";
			}
		}
		
		// Pattern for the column TestGroupSubjectKey
		public int TestGroupSubjectKey
		{
			get
			{
				// The last column, ordinal 7; adding a column to the rowset before it would shift
				// this index.
				return ((int)(_c1DataRow.GetFieldValueNotNull(7)));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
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
			get
			{
				return "TestGroupSubjectKey";
			}
		}
		
		/// <summary>
		/// Returns null when no WOEvents parent exists through the named relation; the parent is
		/// wrapped with the constructor, so no rowset name check is done on it.
		/// </summary>
		public WOEventsRow GetWOEventsRow()
		{
			C1.Data.C1DataRow r;
			r = Row.GetParentRow("WOEvents - WOEvent_PlanExercise");
			if ((r == null))
				return null;
			return new WOEventsRow(r);
		}
	}
}
