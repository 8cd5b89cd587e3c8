/*
 * Typed access to one "Ath_Severity" row in "ds_athlete_config": SeverityKey at ordinal 0 and
 * SeverityDesc at ordinal 1, each with a null test and a null setter.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
	public class Ath_SeverityRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_SeverityRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static Ath_SeverityRow Obj(C1.Data.C1DataRow a)
		{
			// A null row, or a row from another table or dataset, gives null; only matching rows
			// are wrapped.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "Ath_Severity") ? null : new Ath_SeverityRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "Ath_Severity"; }
		}

		public int SeverityKey
		{
			// Unboxing cast: column 0 must hold an int, so IsSeverityKeyNull is the check to run
			// before reading an empty key.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSeverityKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSeverityKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSeverityKey
		{
			get { return "SeverityKey"; }
		}

		public string SeverityDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsSeverityDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSeverityDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSeverityDesc
		{
			get { return "SeverityDesc"; }
		}

	}

}
