/*
 * Wraps a SportTraining row that sits in the middle of its relations. It reads its parents through
 * the Sports and SportTrainingGroups relations and lists its SportPlanTraining and
 * SportTrainingImages children. Each navigation method passes a fixed relation name to the
 * C1DataRow and wraps the result with the related class's internal constructor, which skips the
 * rowset check that Obj performs. Columns 0 to 5 are read and written by position, each with an
 * Is...Null and Set...Null pair for the null state.
 */
using C1.Data;

namespace lanlalin.DataObjects
{
	public class SportTrainingRow
	{
		private C1DataRow _c1DataRow;
		internal SportTrainingRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		public static SportTrainingRow Obj(C1DataRow row)
		{
			// This is the checked factory: a null row, or a row whose rowset is not SportTraining,
			// gives null.
			return row == null || !row.CheckFullRowsetName("", "SportTraining") ? null : new SportTrainingRow(row);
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
				return "SportTraining";
			}
		}
		
		public int SportTrainingKey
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

		public bool IsSportTrainingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSportTrainingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSportTrainingKey
		{
			get
			{
				return "SportTrainingKey";
			}
		}
		
		public int SportKey
		{
			get
			{
				return (int)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsSportKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSportKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSportKey
		{
			get
			{
				return "SportKey";
			}
		}
		
		public string TrainingUnitName
		{
			get
			{
				return (string)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsTrainingUnitNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetTrainingUnitNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameTrainingUnitName
		{
			get
			{
				return "TrainingUnitName";
			}
		}
		
		public bool ActiveFlag
		{
			get
			{
				// Unboxing to bool needs a boxed Boolean. The getter has no null state of its own,
				// so callers use IsActiveFlagNull for that.
				return (bool)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}
		
		public string Notes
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

		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameNotes
		{
			get
			{
				return "Notes";
			}
		}
		
		public int SportTrainingGroupKey
		{
			get
			{
				// SportTrainingGroupKey is column 5 here but column 0 in SportTrainingGroupsRow,
				// because each class counts ordinals within its own rowset.
				return (int)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsSportTrainingGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetSportTrainingGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameSportTrainingGroupKey
		{
			get
			{
				return "SportTrainingGroupKey";
			}
		}
		
		public SportsRow GetSportsRow()
		{
			C1DataRow row0 = _c1DataRow.GetParentRow("Sports - SportTraining");
			// When there is no parent through the Sports - SportTraining relation, this returns
			// null rather than a wrapper.
			return row0 == null ? null : new SportsRow(row0);
		}
		
		public SportPlanTrainingRow[] GetSportPlanTrainingRows()
		{
			// The result array is sized from the child rows and filled in the same order, so index
			// i here matches index i of the C1DataRow array. With no children the loop is skipped
			// and the array is empty.
			C1DataRow[] rows0 = _c1DataRow.GetChildRows("SportTraining - SportPlanTraining");
			int len0 = rows0.Length;
			SportPlanTrainingRow[] retRows0 = new SportPlanTrainingRow[len0];
			for(int i0=0; i0<len0; i0++)
				retRows0[i0] = new SportPlanTrainingRow(rows0[i0]);
			return retRows0;
		}

		public static string RelationNameSportTraining___SportPlanTraining
		{
			get
			{
				return "SportTraining - SportPlanTraining";
			}

		}
		public SportTrainingImagesRow[] GetSportTrainingImagesRows()
		{
			C1DataRow[] rows0 = _c1DataRow.GetChildRows("SportTraining - SportTrainingImages");
			int len0 = rows0.Length;
			SportTrainingImagesRow[] retRows0 = new SportTrainingImagesRow[len0];
			for(int i0=0; i0<len0; i0++)
				retRows0[i0] = new SportTrainingImagesRow(rows0[i0]);
			return retRows0;
		}

		public static string RelationNameSportTraining___SportTrainingImages
		{
			get
			{
				return "SportTraining - SportTrainingImages";
			}

		}
		public SportTrainingGroupsRow GetSportTrainingGroupsRow()
		{
			// This is the same relation string as in SportTrainingGroupsRow.GetSportTrainingRows,
			// navigated upward; both spellings must stay identical.
			C1DataRow row0 = _c1DataRow.GetParentRow("SportTrainingGroups - SportTraining");
			return row0 == null ? null : new SportTrainingGroupsRow(row0);
		}
	}
}
