/*
 * Typed wrapper over one Recip_Info row of the ds_recipes dataset, holding a RecipeKey at position
 * 0 and a Recipe string at position 1 of the held C1DataRow. Obj checks the rowset before
 * wrapping, and GetRecipesRow reaches the parent RecipesRow through the "Recipes - Recip_Info"
 * relation.
 */
namespace dl_recipies.DataObjects.ds_recipes
{
	public class Recip_InfoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Recip_InfoRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		public static Recip_InfoRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Null or foreign rows produce null rather than an exception.
			if ((c1DataRow == null) || !c1DataRow.CheckFullRowsetName("ds_recipes", "Recip_Info"))
			{
				return null;
			}
			return new Recip_InfoRow(c1DataRow);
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
				return "Recip_Info";
			}
		}

		public int RecipeKey
		{
			get
			{
				// Unboxing to int throws InvalidCastException for any other stored type. Use
				// IsRecipeKeyNull to test the column first.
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

		public string Recipe
		{
			get
			{
				// A stored null passes the reference cast as null, while a non-string throws.
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsRecipeNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		public void SetRecipeNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameRecipe
		{
			get
			{
				return "Recipe";
			}
		}

		public RecipesRow GetRecipesRow()
		{
			// Returns null when the relation finds no parent row. Otherwise the parent is wrapped
			// without Obj's check.
			C1.Data.C1DataRow c1DataRow1 = this._c1DataRow.GetParentRow("Recipes - Recip_Info");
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
