/*
 * Typed wrapper over one RecipeImages row of ds_recipes. Five columns at positions 0 to 4 of the
 * held C1DataRow: an image key, a name, the RecipeKey, the image bytes and notes, each with
 * Is...Null and Set...Null methods. Obj validates a raw row before wrapping it. GetRecipesRow
 * climbs the "Recipes - RecipeImages" relation to the owning RecipesRow.
 */
namespace dl_recipies.DataObjects.ds_recipes
{
	public class RecipeImagesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal RecipeImagesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		public static RecipeImagesRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Null or non-RecipeImages rows yield null instead of a wrapper.
			if ((c1DataRow == null) || !c1DataRow.CheckFullRowsetName("ds_recipes", "RecipeImages"))
			{
				return null;
			}
			return new RecipeImagesRow(c1DataRow);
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
				return "RecipeImages";
			}
		}

		public int RecipeImageKey
		{
			get
			{
				// Unboxes position 0 to int. Any other stored type throws InvalidCastException.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeImageKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		public void SetRecipeImageKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeImageKey
		{
			get
			{
				return "RecipeImageKey";
			}
		}

		public string RecipeImageName
		{
			get
			{
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsRecipeImageNameNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		public void SetRecipeImageNameNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameRecipeImageName
		{
			get
			{
				return "RecipeImageName";
			}
		}

		public int RecipeKey
		{
			get
			{
				// RecipeKey is at position 2 in this rowset, not 0 as in Recip_Info. Each
				// wrapper's indexes follow its own rowset's column order.
				return (int)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				this._c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsRecipeKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(2);
		}

		public void SetRecipeKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameRecipeKey
		{
			get
			{
				return "RecipeKey";
			}
		}

		public byte[] RecipeImage
		{
			get
			{
				// A reference cast: a stored null comes back as null, and an object that is not a
				// byte array throws InvalidCastException. The getter returns whatever array object
				// GetFieldValueNotNull hands back.
				return (byte[])this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsRecipeImageNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		public void SetRecipeImageNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameRecipeImage
		{
			get
			{
				return "RecipeImage";
			}
		}

		public string Notes
		{
			get
			{
				// Like the other string getters, this returns null for a stored null and throws
				// for a non-string.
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

		public RecipesRow GetRecipesRow()
		{
			// A missing parent yields null. The parent row is wrapped without Obj's rowset check.
			C1.Data.C1DataRow c1DataRow1 = this._c1DataRow.GetParentRow("Recipes - RecipeImages");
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
