/*
 * Holds a flattened WOEvent_Graph_Sum_load row: fourteen columns that mix sums, a factor and
 * descriptive text for one workout event exercise. All of them are read and written by position on
 * the wrapped C1DataRow. Unlike the other row classes here, it has no relation navigation, so
 * every value comes from this row alone. Obj is the checked way in. Each column has a typed
 * property, a null test, a null setter and a static column name, and nothing links these members
 * beyond the shared row.
 */
using System;
using C1.Data;

namespace lanlalin.DataObjects
{
	public class WOEvent_Graph_Sum_loadRow
	{
		private C1DataRow _c1DataRow;
		internal WOEvent_Graph_Sum_loadRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		public static WOEvent_Graph_Sum_loadRow Obj(C1DataRow row)
		{
			// Returns null for a null row or for a row from another rowset. For example, passing a
			// WOevent_ExerciseInfo row fails the name check.
			return row == null || !row.CheckFullRowsetName("", "WOEvent_Graph_Sum_load") ? null : new WOEvent_Graph_Sum_loadRow(row);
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
				return "WOEvent_Graph_Sum_load";
			}
		}
		
		public int WOEventExerciseKey
		{
			get
			{
				// WOEventExerciseKey also appears as column 0 of WOevent_ExerciseInfoRow; the two
				// classes read it independently from their own rowsets.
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
		
		public int Sum_Load
		{
			get
			{
				// The sum columns are unboxed to int, so the row must store them as Int32. A boxed
				// Int64 or decimal would throw InvalidCastException even if its value fits.
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsSum_LoadNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSum_LoadNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSum_Load
		{
			get
			{
				// The static names give the column labels for name-based use and are independent
				// of the ordinals the properties use. Reordering columns changes what the
				// properties read, but not these strings.
				return "Sum_Load";
			}
		}
		
		public int Sum_Reps
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsSum_RepsNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSum_RepsNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSum_Reps
		{
			get
			{
				return "Sum_Reps";
			}
		}
		
		public int Sum_WorkVolume
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsSum_WorkVolumeNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetSum_WorkVolumeNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameSum_WorkVolume
		{
			get
			{
				return "Sum_WorkVolume";
			}
		}
		
		public int Sum_BPMdif
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsSum_BPMdifNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetSum_BPMdifNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameSum_BPMdif
		{
			get
			{
				return "Sum_BPMdif";
			}
		}
		
		public float Factor
		{
			get
			{
				// Unboxing needs an exact boxed Single, so a column stored as double fails here.
				// An object holding 1.5 as Double cannot be cast straight to float.
				return (float)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsFactorNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetFactorNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameFactor
		{
			get
			{
				return "Factor";
			}
		}
		
		public string AthleteName
		{
			get
			{
				// Text columns are cast to string. The getter itself has no null case, which is
				// what IsAthleteNameNull and SetAthleteNameNull cover.
				return (string)_c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsAthleteNameNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetAthleteNameNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameAthleteName
		{
			get
			{
				return "AthleteName";
			}
		}
		
		public System.DateTime WOEventDate
		{
			get
			{
				// Unboxed to DateTime. Check IsWOEventDateNull first when the date may be missing,
				// since DateTime has no null value.
				return (System.DateTime)_c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsWOEventDateNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetWOEventDateNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameWOEventDate
		{
			get
			{
				return "WOEventDate";
			}
		}
		
		public string ExerciseDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(8);
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}

		public bool IsExerciseDescNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetExerciseDescNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameExerciseDesc
		{
			get
			{
				return "ExerciseDesc";
			}
		}
		
		public string EquipmentDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(9);
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}

		public bool IsEquipmentDescNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetEquipmentDescNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameEquipmentDesc
		{
			get
			{
				return "EquipmentDesc";
			}
		}
		
		public string UOMDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(10);
			}
			set
			{
				_c1DataRow.SetFieldValue(10, value);
			}
		}

		public bool IsUOMDescNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}

		public void SetUOMDescNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameUOMDesc
		{
			get
			{
				return "UOMDesc";
			}
		}
		
		public string WOPlanTitle
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(11);
			}
			set
			{
				_c1DataRow.SetFieldValue(11, value);
			}
		}

		public bool IsWOPlanTitleNull()
		{
			return _c1DataRow.IsFieldValueNull(11);
		}

		public void SetWOPlanTitleNull()
		{
			_c1DataRow.SetFieldValueNull(11);
		}

		public static string FieldNameWOPlanTitle
		{
			get
			{
				return "WOPlanTitle";
			}
		}
		
		public string EventStatusDesc
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(12);
			}
			set
			{
				_c1DataRow.SetFieldValue(12, value);
			}
		}

		public bool IsEventStatusDescNull()
		{
			return _c1DataRow.IsFieldValueNull(12);
		}

		public void SetEventStatusDescNull()
		{
			_c1DataRow.SetFieldValueNull(12);
		}

		public static string FieldNameEventStatusDesc
		{
			get
			{
				return "EventStatusDesc";
			}
		}
		
		public int Sum_Rest
		{
			get
			{
				// Sum_Rest sits at ordinal 13, after the text columns, so the column order in the
				// rowset, not the name, decides what this reads.
				return (int)_c1DataRow.GetFieldValueNotNull(13);
			}
			set
			{
				// Setting writes the boxed int back at the same ordinal. Use SetSum_RestNull to
				// clear it, since an int cannot carry null.
				_c1DataRow.SetFieldValue(13, value);
			}
		}

		public bool IsSum_RestNull()
		{
			return _c1DataRow.IsFieldValueNull(13);
		}

		public void SetSum_RestNull()
		{
			_c1DataRow.SetFieldValueNull(13);
		}

		public static string FieldNameSum_Rest
		{
			get
			{
				return "Sum_Rest";
			}
		}
		
	}
}
