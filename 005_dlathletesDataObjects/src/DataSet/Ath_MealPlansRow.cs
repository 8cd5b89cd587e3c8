/*
 * Gives typed access to a row of the "Ath_MealPlans" rowset in "DataSet": the key at ordinal 0 as
 * an int and the name at ordinal 1 as a string.
 */
namespace dl_athletes.DataObjects.DataSet
{
	public class Ath_MealPlansRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Ath_MealPlansRow(C1.Data.C1DataRow a)
		{
			_c1DataRow = a;
		}

		public static Ath_MealPlansRow Obj(C1.Data.C1DataRow a)
		{
			// Gate for outside callers: a null or foreign row yields null rather than a wrapper,
			// while the internal constructor skips this check.
			return a==null || !a.CheckFullRowsetName("DataSet", "Ath_MealPlans") ? null : new Ath_MealPlansRow(a);
		}

		public C1.Data.C1DataRow Row
		{
			get	{ return _c1DataRow; }
		}

		public static string TableViewName
		{
			get { return "Ath_MealPlans"; }
		}

		public int MealPlanKey
		{
			// The cast needs a boxed int in column 0, so test IsMealPlanKeyNull first when the key
			// may be empty.
			get { return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsMealPlanKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetMealPlanKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameMealPlanKey
		{
			get { return "MealPlanKey"; }
		}

		public string MealPlanName
		{
			get { return (string)_c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsMealPlanNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetMealPlanNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameMealPlanName
		{
			get { return "MealPlanName"; }
		}

	}

}
