/*
 * Typed view of an "Ath_elements" row in "ds_athlete_config": ElementKey at ordinal 0 and
 * ElementDesc at ordinal 1, both read and written by ordinal.
 */
namespace dl_athletes.DataObjects.ds_athlete_config
{
	public class Ath_elementsRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_elementsRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static Ath_elementsRow Obj(C1.Data.C1DataRow a)
		{
			// A null row or a row from another rowset gives null rather than a wrapper.
			return a==null || !a.CheckFullRowsetName("ds_athlete_config", "Ath_elements") ? null : new Ath_elementsRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "Ath_elements"; }
		}

		public int ElementKey
		{
			// Column 0 must hold a boxed int for this cast, so call IsElementKeyNull first when
			// the key may be unset.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsElementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetElementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameElementKey
		{
			get { return "ElementKey"; }
		}

		public string ElementDesc
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsElementDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetElementDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameElementDesc
		{
			// Gives the column name for ordinal 1, for callers that address the field by name.
			get { return "ElementDesc"; }
		}

	}

}
