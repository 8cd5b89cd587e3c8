/*
 * Gives typed access to a SportTrainingImages row through a wrapped C1DataRow. Columns 0 to 4 map
 * in order to the key, the parent SportTraining key, the image bytes, the image name and the
 * notes. Obj validates the rowset before wrapping, and GetSportTrainingRow climbs the
 * SportTraining relation to the owning training row.
 */
using C1.Data;

namespace lanlalin.DataObjects
{
	public class SportTrainingImagesRow
	{
		private C1DataRow _c1DataRow;
		internal SportTrainingImagesRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		public static SportTrainingImagesRow Obj(C1DataRow row)
		{
			// Returns null rather than throwing when row is null or belongs to a rowset other than
			// SportTrainingImages.
			return row == null || !row.CheckFullRowsetName("", "SportTrainingImages") ? null : new SportTrainingImagesRow(row);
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
				return "SportTrainingImages";
			}
		}
		
		public int SportTrainingImageKey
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

		public bool IsSportTrainingImageKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSportTrainingImageKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSportTrainingImageKey
		{
			get
			{
				return "SportTrainingImageKey";
			}
		}
		
		/// <summary>
		/// Columns are addressed by ordinal, so this property relies on SportTrainingKey being the
		/// second column of the rowset.
		/// </summary>
		public int SportTrainingKey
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

		public bool IsSportTrainingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSportTrainingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSportTrainingKey
		{
			get
			{
				return "SportTrainingKey";
			}
		}
		
		public byte[] SportTrainingImage
		{
			get
			{
				// The cast returns whatever byte array the row holds; a stored value of any other
				// type throws InvalidCastException here.
				return (byte[])_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsSportTrainingImageNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSportTrainingImageNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSportTrainingImage
		{
			get
			{
				return "SportTrainingImage";
			}
		}
		
		public string ImageName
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

		public bool IsImageNameNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetImageNameNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameImageName
		{
			get
			{
				return "ImageName";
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
		
		public SportTrainingRow GetSportTrainingRow()
		{
			// Uses the same relation name as SportTrainingRow.GetSportTrainingImagesRows and
			// RelationNameSportTraining___SportTrainingImages, so a rename must change all three.
			// A row with no parent gives null.
			C1DataRow row0 = _c1DataRow.GetParentRow("SportTraining - SportTrainingImages");
			return row0 == null ? null : new SportTrainingRow(row0);
		}
	}
}
