/*
 * Typed wrapper over one Nutr_Ingredient_info row of ds_nutrients with IngredientKey at ordinal 0
 * and Food_Item_Desc at ordinal 1. Each column has a getter, a setter, null helpers and a name
 * constant. It also reaches the Ingredients parent row through a named relation. Obj returns a
 * wrapper only for a non-null row that passes CheckFullRowsetName.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_Ingredient_infoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_Ingredient_infoRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		public static Nutr_Ingredient_infoRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_Ingredient_info") ? new Nutr_Ingredient_infoRow(c1Row) : null;
		}
		
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		
		public static string TableViewName
		{
			get
			{
				return "Nutr_Ingredient_info";
			}
		}
		
		public int IngredientKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsIngredientKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetIngredientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameIngredientKey
		{
			get
			{
				return "IngredientKey";
			}
		}
		
		public string Food_Item_Desc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsFood_Item_DescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetFood_Item_DescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		/// <summary>
		/// The column name contains spaces ("Food Item Desc") while the property uses underscores.
		/// Code that looks columns up by name must use this string, not the property name.
		/// </summary>
		public static string FieldNameFood_Item_Desc
		{
			get
			{
				return "Food Item Desc";
			}
		}

		/// <summary>
		/// Reads the parent through "Ingredients - Nutr_Ingredient_info" and returns null when
		/// there is none. Otherwise it wraps the parent with the constructor, so no rowset-name
		/// check is done.
		/// </summary>
		public IngredientsRow GetIngredientsRow()
		{
			C1.Data.C1DataRow cr = _c1DataRow.GetParentRow("Ingredients - Nutr_Ingredient_info");

			IngredientsRow r;

            if (cr == null)
            {
                r = null;
            }
            else
            {
                r = new IngredientsRow(cr);
            }

			return r;
		}
	}
}

#pragma warning restore 1591
