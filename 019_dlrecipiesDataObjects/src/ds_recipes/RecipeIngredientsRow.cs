/*
 * Typed wrapper over one RecipeIngredients row of ds_recipes, with nine columns at positions 0 to
 * 8 of the held C1DataRow. The columns are an ingredient key, Seq, ActiveFlag, Amount, Notes, two
 * further int keys, OptionalFlag and RecipeKey. Each property reads or writes by position, and
 * each column has Is...Null and Set...Null methods. Obj validates a raw row before wrapping it.
 * GetRecipesRow follows the "Recipes - RecipeIngredients" relation to the parent RecipesRow.
 */
namespace dl_recipies.DataObjects.ds_recipes
{
	public class RecipeIngredientsRow
	{
		/// <summary>
		/// The only state. Every accessor reads and writes through this row, so changes show up in
		/// the underlying rowset row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal RecipeIngredientsRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		public static RecipeIngredientsRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Returns null for a null row or one failing the ds_recipes and RecipeIngredients name
			// check.
			if ((c1DataRow == null) || !c1DataRow.CheckFullRowsetName("ds_recipes", "RecipeIngredients"))
			{
				return null;
			}
			return new RecipeIngredientsRow(c1DataRow);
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
				return "RecipeIngredients";
			}
		}

		public int RecipeIngredientKey
		{
			get
			{
				// Position 0 unboxes to int and throws InvalidCastException for any other stored
				// type. Check IsRecipeIngredientKeyNull first if the key may be empty.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeIngredientKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		public void SetRecipeIngredientKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeIngredientKey
		{
			get
			{
				return "RecipeIngredientKey";
			}
		}

		public int Seq
		{
			get
			{
				// Seq is an int at position 1. Nothing here orders rows by it, so any ordering by
				// Seq happens outside this wrapper.
				return (int)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsSeqNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		public void SetSeqNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSeq
		{
			get
			{
				return "Seq";
			}
		}

		public bool ActiveFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		public void SetActiveFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}

		public float Amount
		{
			get
			{
				// Unboxing requires a boxed float (Single) exactly. A boxed double stored in this
				// column throws InvalidCastException even though the value would fit.
				return (float)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				// The value is boxed as float, so it matches the type the getter unboxes.
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsAmountNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		public void SetAmountNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameAmount
		{
			get
			{
				return "Amount";
			}
		}

		public string Notes
		{
			get
			{
				// A stored null passes the string cast as null, while a non-string throws.
				return (string)this._c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsNotesNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}

		public void SetNotesNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameNotes
		{
			get
			{
				return "Notes";
			}
		}

		public int PreparationMethodKey
		{
			get
			{
				// PreparationMethodKey and IngredientCookMethodKey, at positions 5 and 7, are
				// plain int columns. This class defines no relation to navigate from them.
				return (int)this._c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsPreparationMethodKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}

		public void SetPreparationMethodKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNamePreparationMethodKey
		{
			get
			{
				return "PreparationMethodKey";
			}
		}

		public bool OptionalFlag
		{
			get
			{
				// The flag getters at positions 2 and 6 unbox straight to bool. Test the matching
				// Is...Null method when a value may be missing.
				return (bool)this._c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsOptionalFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}

		public void SetOptionalFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameOptionalFlag
		{
			get
			{
				return "OptionalFlag";
			}
		}

		public int IngredientCookMethodKey
		{
			get
			{
				return (int)this._c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				this._c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsIngredientCookMethodKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(7);
		}

		public void SetIngredientCookMethodKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameIngredientCookMethodKey
		{
			get
			{
				return "IngredientCookMethodKey";
			}
		}

		public int RecipeKey
		{
			get
			{
				// RecipeKey is the last column, at position 8. Inserting a column before it in the
				// rowset would shift this index.
				return (int)this._c1DataRow.GetFieldValueNotNull(8);
			}
			set
			{
				this._c1DataRow.SetFieldValue(8, value);
			}
		}

		public bool IsRecipeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(8);
		}

		public void SetRecipeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameRecipeKey
		{
			get
			{
				return "RecipeKey";
			}
		}

		public RecipesRow GetRecipesRow()
		{
			// The relation literal must match the dataset's relation name. Without a parent the
			// method returns null; with one it wraps the row without Obj's check.
			C1.Data.C1DataRow c1DataRow1 = this._c1DataRow.GetParentRow("Recipes - RecipeIngredients");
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
