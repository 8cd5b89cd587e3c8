/*
 * Typed view of an "AthleteImages" row in "ds_athlete_config" with six columns at ordinals 0 to 5:
 * image key, athlete key, image bytes, image date, a name and notes. Reads go through
 * GetFieldValueNotNull and a cast to the column's type, and writes go through SetFieldValue.
 * GetAthletesRow follows the "Athletes - AthleteImages" relation back to the owning athlete, the
 * reverse of AthletesRow.GetAthleteImagesRows.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
	public class AthleteImagesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal AthleteImagesRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static AthleteImagesRow Obj(C1.Data.C1DataRow a)
		{
			// A null row, or one from another rowset, returns null.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "AthleteImages") ? null : new AthleteImagesRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "AthleteImages"; }
		}

		public int AthleteImageKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsAthleteImageKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetAthleteImageKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameAthleteImageKey
		{
			get { return "AthleteImageKey"; }
		}

		public int AthleteKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsAthleteKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetAthleteKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameAthleteKey
		{
			get { return "AthleteKey"; }
		}

		public byte[] Image
		{
			// Column 2 must hold a byte array for this cast; check IsImageNull before reading when
			// no image has been stored.
			get { return (byte[])_c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsImageNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetImageNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameImage
		{
			get { return "Image"; }
		}

		public System.DateTime ImageDate
		{
			// The unboxing cast needs a DateTime in column 3; test IsImageDateNull when the date
			// may be empty.
			get { return (System.DateTime)_c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsImageDateNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetImageDateNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameImageDate
		{
			get { return "ImageDate"; }
		}

		public string ImageName
		{
			// Ordinal 4 holds the name and ordinal 5 the notes; both are strings, so swapping the
			// columns would still cast but read the wrong field.
			get { return (string)_c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsImageNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetImageNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameImageName
		{
			get { return "ImageName"; }
		}

		public string Notes
		{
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


		public AthletesRow GetAthletesRow()
		{
			// Looks up the parent athlete by relation name; no parent gives null.
			var row = _c1DataRow.GetParentRow("Athletes - AthleteImages");
			return row==null ? null : new AthletesRow(row);
		}

	}

}
