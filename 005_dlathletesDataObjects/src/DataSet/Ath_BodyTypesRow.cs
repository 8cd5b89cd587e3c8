/*
 * Wraps one untyped C1DataRow from the "DataSet" rowset "Ath_BodyTypes" and exposes its two
 * columns, at ordinals 0 and 1, as typed properties with a null test and a null setter for each.
 */
namespace dl_athletes.DataObjects.DataSet
{
	public class Ath_BodyTypesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_BodyTypesRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static Ath_BodyTypesRow Obj(C1.Data.C1DataRow a)
		{
			// Returns null for a null row and for a row from any other rowset, so a row of the
			// same-named table in ds_athlete_config is rejected here.
			return a==null || !a.CheckFullRowsetName("DataSet", "Ath_BodyTypes") ? null : new Ath_BodyTypesRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "Ath_BodyTypes"; }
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
