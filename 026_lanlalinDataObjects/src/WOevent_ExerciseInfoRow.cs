/*
 * Wraps a WOevent_ExerciseInfo row with typed access, at ordinals 0 to 5, to the exercise key, a
 * combined equipment and exercise label, the sequence number, separate equipment and exercise
 * descriptions, and the maximum load. Obj checks the rowset name before wrapping, and
 * GetWOEventExercisesRow follows the WOEventExercises relation up to the parent row.
 */
using C1.Data;

namespace lanlalin.DataObjects
{
	public class WOevent_ExerciseInfoRow
	{
		private C1DataRow _c1DataRow;
		internal WOevent_ExerciseInfoRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		public static WOevent_ExerciseInfoRow Obj(C1DataRow row)
		{
			// A null row, or a row whose rowset is not WOevent_ExerciseInfo, gives null.
			return row == null || !row.CheckFullRowsetName("", "WOevent_ExerciseInfo") ? null : new WOevent_ExerciseInfoRow(row);
		}

		public C1DataRow Row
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
				return "WOevent_ExerciseInfo";
			}
		}
		
		public int WOEventExerciseKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsWOEventExerciseKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetWOEventExerciseKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameWOEventExerciseKey
		{
			get
			{
				return "WOEventExerciseKey";
			}
		}
		
		public string Equipment_Exercise
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsEquipment_ExerciseNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetEquipment_ExerciseNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameEquipment_Exercise
		{
			get
			{
				// The column name has a space where the property has an underscore, so code that
				// looks the column up by name must use this string.
				return "Equipment Exercise";
			}
		}
		
		public int SeqNo
		{
			get
			{
				// SeqNo is unboxed to int, so a missing sequence number must be checked with
				// IsSeqNoNull first.
				return (int)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsSeqNoNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSeqNoNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSeqNo
		{
			get
			{
				return "SeqNo";
			}
		}
		
		public string EquipmentDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(3);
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
		
		public string ExerciseDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(4);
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
		
		public int MaxLoad
		{
			get
			{
				// MaxLoad needs a boxed Int32; a decimal or double load value in the column would
				// make this cast throw.
				return (int)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsMaxLoadNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetMaxLoadNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameMaxLoad
		{
			get
			{
				return "MaxLoad";
			}
		}
		
		public WOEventExercisesRow GetWOEventExercisesRow()
		{
			// The parent lookup uses the relation named WOEventExercises - WOevent_ExerciseInfo.
			// No parent gives null; otherwise the row is wrapped without Obj's rowset check.
			C1DataRow row0 = _c1DataRow.GetParentRow("WOEventExercises - WOevent_ExerciseInfo");
			return row0 == null ? null : new WOEventExercisesRow(row0);
		}
	}
}
