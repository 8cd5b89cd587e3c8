/*
 * Typed view of a row in the "ds_athlete_config" copy of "Ath_BodyTypes", with the int key at
 * ordinal 0 and the string description at ordinal 1.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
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
			// The dataset name keeps this wrapper apart from the DataSet namespace class of the
			// same name: a row from that rowset returns null here.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "Ath_BodyTypes") ? null : new Ath_BodyTypesRow(a);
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

		/// <summary>
		/// Names the same column that ordinal 0 reads, for code that addresses fields by name.
		/// </summary>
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
