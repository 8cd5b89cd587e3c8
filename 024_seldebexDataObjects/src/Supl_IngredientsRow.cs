/*
 * Typed view over one Supl_Ingredients row: an int key at ordinal 0 and a string name at ordinal
 * 1. Accessors go straight to the wrapped C1DataRow, and Obj is the rowset-checked factory.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_IngredientsRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_IngredientsRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_IngredientsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_Ingredients"))
				return new Supl_IngredientsRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_Ingredients"; }
		}

		public int DrugKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			// Setting the key writes into the shared row at once, so any other wrapper around the
			// same C1DataRow sees the new value.
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsDrugKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetDrugKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameDrugKey
		{
			get { return "DrugKey"; }
		}

		public string DrugName
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsDrugNameNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetDrugNameNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameDrugName
		{
			get { return "DrugName"; }
		}
   }
}
