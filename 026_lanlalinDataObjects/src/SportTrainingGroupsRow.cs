/*
 * Wraps one C1DataRow of the SportTrainingGroups rowset in typed accessors. Each column is read
 * and written by its ordinal position, has a paired null test and null setter, and exposes its
 * name as a static string. Obj is the checked way in, while related row classes such as
 * SportTrainingRow call the internal constructor directly when they walk relations.
 * GetSportTrainingRows walks the other way and turns each child row into a SportTrainingRow.
 */
using C1.Data;

namespace lanlalin.DataObjects
{
	public class SportTrainingGroupsRow
	{
		private C1DataRow _c1DataRow;
		internal SportTrainingGroupsRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		public static SportTrainingGroupsRow Obj(C1DataRow row)
		{
			// A null row, or a row from another rowset, gives null instead of a wrapper. For
			// example, a row whose rowset is SportTraining fails the name check here, so Obj
			// returns null.
			return row == null || !row.CheckFullRowsetName("", "SportTrainingGroups") ? null : new SportTrainingGroupsRow(row);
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
				return "SportTrainingGroups";
			}
		}
		
		public int SportTrainingGroupKey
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

		public bool IsSportTrainingGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSportTrainingGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSportTrainingGroupKey
		{
			get
			{
				return "SportTrainingGroupKey";
			}
		}
		
		public string TrainingGroupDesc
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

		public bool IsTrainingGroupDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetTrainingGroupDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameTrainingGroupDesc
		{
			get
			{
				return "TrainingGroupDesc";
			}
		}
		
		public bool ActiveFlag
		{
			get
			{
				return (bool)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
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
			get
			{
				return "ActiveFlag";
			}
		}
		
		public SportTrainingRow[] GetSportTrainingRows()
		{
			// Sizes the array from the child rows and wraps each one in order, so an empty child
			// list gives an empty array. The string must match
			// RelationNameSportTrainingGroups___SportTraining and the one
			// SportTrainingRow.GetSportTrainingGroupsRow passes.
			C1DataRow[] rows0 = _c1DataRow.GetChildRows("SportTrainingGroups - SportTraining");
			int len0 = rows0.Length;
			SportTrainingRow[] retRows0 = new SportTrainingRow[len0];
			for(int i0=0; i0<len0; i0++)
				retRows0[i0] = new SportTrainingRow(rows0[i0]);
			return retRows0;
		}

		public static string RelationNameSportTrainingGroups___SportTraining
		{
			get
			{
				return "SportTrainingGroups - SportTraining";
			}

		}
	}
}
