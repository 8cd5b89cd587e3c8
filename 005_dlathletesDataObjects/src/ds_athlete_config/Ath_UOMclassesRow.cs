/*
 * Typed view of an "Ath_UOMclasses" row in "ds_athlete_config" with an int key and a string
 * description, plus navigation to its child rows in two relations. The child getters look up rows
 * by relation name and wrap each in the child's own row class. AthletesRow.GetAth_UOMclassesRow
 * walks the same "Ath_UOMclasses - Athletes" relation in the other direction.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
	public class Ath_UOMclassesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_UOMclassesRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static Ath_UOMclassesRow Obj(C1.Data.C1DataRow a)
		{
			// A null or foreign row gives null instead of a wrapper.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "Ath_UOMclasses") ? null : new Ath_UOMclassesRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "Ath_UOMclasses"; }
		}

		public int UOMClassKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsUOMClassKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetUOMClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameUOMClassKey
		{
			get { return "UOMClassKey"; }
		}

		public string UOMClassDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsUOMClassDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetUOMClassDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameUOMClassDesc
		{
			get { return "UOMClassDesc"; }
		}


		public AthletesRow[] GetAthletesRows()
		{
			// The relation name must match RelationNameAth_UOMclasses___Athletes; the literal is
			// repeated, so renaming one needs the other.
			var rows = _c1DataRow.GetChildRows("Ath_UOMclasses - Athletes");
			var count = rows.Length;
			var result = new AthletesRow[count];
			for (int i=0;i<count;i++)
				result[i] = new AthletesRow(rows[i]);
			return result;
		}

		public static string RelationNameAth_UOMclasses___Athletes
		{
			get	{ return "Ath_UOMclasses - Athletes"; }
		}

		public Ath_WorkDistanceUOMRow[] GetAth_WorkDistanceUOMRows()
		{
			var rows = _c1DataRow.GetChildRows("Ath_UOMclasses - Ath_WorkDistanceUOM");
			var count = rows.Length;
			var result = new Ath_WorkDistanceUOMRow[count];
			for (int i=0;i<count;i++)
				result[i] = new Ath_WorkDistanceUOMRow(rows[i]);
			return result;
		}

		public static string RelationNameAth_UOMclasses___Ath_WorkDistanceUOM
		{
			get	{ return "Ath_UOMclasses - Ath_WorkDistanceUOM"; }
		}

	}

}
