/*
 * Typed wrapper over one Recip_Portion_Weight_Grams row of ds_recipes: a RecipeKey at position 0
 * and a PortionWeight double at position 1 of the held C1DataRow. Obj validates the rowset before
 * wrapping. GetRecipesRow follows the "Recipes - Recip_Portion_Weight_Grams" relation up to the
 * parent recipe.
 */
namespace dl_recipies.DataObjects.ds_recipes
{
	public class Recip_Portion_Weight_GramsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Recip_Portion_Weight_GramsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		public static Recip_Portion_Weight_GramsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Gives null for a null row or one from another rowset, so callers must check the
			// result.
			if ((c1DataRow == null) || !c1DataRow.CheckFullRowsetName("ds_recipes", "Recip_Portion_Weight_Grams"))
			{
				return null;
			}
			return new Recip_Portion_Weight_GramsRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				return this._c1DataRow;
			}
		}

		public static string TableViewName
		{
			get
			{
				return "Recip_Portion_Weight_Grams";
			}
		}

		public int RecipeKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		public void SetRecipeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeKey
		{
			get
			{
				return "RecipeKey";
			}
		}

		public double PortionWeight
		{
			get
			{
				// The unboxing cast needs a boxed double exactly. A boxed float, decimal or int
				// stored here throws InvalidCastException, even though each converts to double in
				// ordinary arithmetic.
				return (double)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				// The double is boxed as a double, so a value written here reads back through the
				// getter without a type mismatch.
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsPortionWeightNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		public void SetPortionWeightNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNamePortionWeight
		{
			get
			{
				return "PortionWeight";
			}
		}

		public RecipesRow GetRecipesRow()
		{
			// The relation name must match the one defined in the dataset. No parent gives null.
			C1.Data.C1DataRow c1DataRow1 = this._c1DataRow.GetParentRow("Recipes - Recip_Portion_Weight_Grams");
			RecipesRow result;
			if (c1DataRow1 == null)
			{
				result = null;
			}
			else
			{
				result = new RecipesRow(c1DataRow1);
			}
			return result;
		}
	}
}
