/*
 * Typed view of a "ds_athlete_config" row in "Ath_BodyType_E", holding an int key and a string
 * description at ordinals 0 and 1; column position, not name, drives every accessor.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
	public class Ath_BodyType_ERow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_BodyType_ERow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static Ath_BodyType_ERow Obj(C1.Data.C1DataRow a)
		{
			// Yields null unless the row belongs to dataset "ds_athlete_config" and table
			// "Ath_BodyType_E", the same table string that TableViewName returns.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "Ath_BodyType_E") ? null : new Ath_BodyType_ERow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "Ath_BodyType_E"; }
		}

		public int BodyTypeKey
		{
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsBodyTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetBodyTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameBodyTypeKey
		{
			get { return "BodyTypeKey"; }
		}

		public string BodyTypeDesc
		{
			// The cast to string fails if column 1 holds another type; check IsBodyTypeDescNull
			// when the description may be empty.
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsBodyTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetBodyTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameBodyTypeDesc
		{
			get { return "BodyTypeDesc"; }
		}

	}

}
