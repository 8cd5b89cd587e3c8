/*
 * Typed view over one RecipeClasses row of ds_recipe_struc: a key, a description and ten bool
 * flags at column positions 0 to 11 of the wrapped C1DataRow, each with an Is...Null and
 * Set...Null pair. Obj validates a raw row before wrapping it. GetRecipeTypesRows descends the
 * "RecipeClasses - RecipeTypes" relation to child RecipeTypesRow wrappers, and their
 * GetRecipeClassesRow climbs back through the same relation name. RecipeClassesRow is therefore
 * the top of the class, type and category chain.
 */
namespace dl_recipies.DataObjects.ds_recipe_struc
{
	public class RecipeClassesRow
	{
		/// <summary>
		/// Sole state of the wrapper. All accessors read and write through this row, so two
		/// wrappers over the same row see each other's changes.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal RecipeClassesRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}

		public static RecipeClassesRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			// Null input or a row from another rowset gives null, not an exception. Only the
			// internal constructor bypasses this check, as GetRecipeTypesRow and the child-row
			// wrapping do.
			if ((c1DataRow == null) || !c1DataRow.CheckFullRowsetName("ds_recipe_struc", "RecipeClasses"))
			{
				return null;
			}
			return new RecipeClassesRow(c1DataRow);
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
				return "RecipeClasses";
			}
		}

		public int RecipeClassKey
		{
			get
			{
				// Position 0 is hard-coded, as are positions 1 to 11 below. Reordering the
				// rowset's columns would make every accessor read the wrong field. The unboxing
				// cast accepts only a boxed int.
				return (int)this._c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				this._c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeClassKeyNull()
		{
			return this._c1DataRow.IsFieldValueNull(0);
		}

		public void SetRecipeClassKeyNull()
		{
			this._c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeClassKey
		{
			get
			{
				return "RecipeClassKey";
			}
		}

		public string RecipeClassDesc
		{
			get
			{
				// The reference cast lets a stored null through as null, but any non-string object
				// throws InvalidCastException.
				return (string)this._c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				this._c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsRecipeClassDescNull()
		{
			return this._c1DataRow.IsFieldValueNull(1);
		}

		public void SetRecipeClassDescNull()
		{
			this._c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameRecipeClassDesc
		{
			get
			{
				return "RecipeClassDesc";
			}
		}

		public bool ActiveFlag
		{
			get
			{
				// The flag getters at positions 2 to 11 all unbox straight to bool. Any stored
				// object other than a boxed bool throws InvalidCastException, so test the matching
				// Is...FlagNull first when a column may be empty.
				return (bool)this._c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				// The setters box the bool and hand it to SetFieldValue. Use SetActiveFlagNull,
				// not this setter, to clear the column.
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

		public bool MainDishFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				this._c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsMainDishFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(3);
		}

		public void SetMainDishFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameMainDishFlag
		{
			get
			{
				return "MainDishFlag";
			}
		}

		public bool SoupsFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				this._c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsSoupsFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(4);
		}

		public void SetSoupsFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameSoupsFlag
		{
			get
			{
				return "SoupsFlag";
			}
		}

		public bool BakedFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				this._c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsBakedFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(5);
		}

		public void SetBakedFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameBakedFlag
		{
			get
			{
				return "BakedFlag";
			}
		}

		public bool FruitsFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				this._c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsFruitsFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(6);
		}

		public void SetFruitsFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameFruitsFlag
		{
			get
			{
				return "FruitsFlag";
			}
		}

		public bool SideFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				this._c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsSideFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(7);
		}

		public void SetSideFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameSideFlag
		{
			get
			{
				return "SideFlag";
			}
		}

		public bool SweetsFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(8);
			}
			set
			{
				this._c1DataRow.SetFieldValue(8, value);
			}
		}

		public bool IsSweetsFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(8);
		}

		public void SetSweetsFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameSweetsFlag
		{
			get
			{
				return "SweetsFlag";
			}
		}

		public bool AppetizerFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(9);
			}
			set
			{
				this._c1DataRow.SetFieldValue(9, value);
			}
		}

		public bool IsAppetizerFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(9);
		}

		public void SetAppetizerFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameAppetizerFlag
		{
			get
			{
				return "AppetizerFlag";
			}
		}

		/// <summary>
		/// The property, the null methods and the field-name constant all use the spelling
		/// Specialflag with a lowercase f. Code looking the column up by name must use that
		/// spelling.
		/// </summary>
		public bool Specialflag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(10);
			}
			set
			{
				this._c1DataRow.SetFieldValue(10, value);
			}
		}

		public bool IsSpecialflagNull()
		{
			return this._c1DataRow.IsFieldValueNull(10);
		}

		public void SetSpecialflagNull()
		{
			this._c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameSpecialflag
		{
			get
			{
				return "Specialflag";
			}
		}

		public bool DrinksFlag
		{
			get
			{
				return (bool)this._c1DataRow.GetFieldValueNotNull(11);
			}
			set
			{
				this._c1DataRow.SetFieldValue(11, value);
			}
		}

		public bool IsDrinksFlagNull()
		{
			return this._c1DataRow.IsFieldValueNull(11);
		}

		public void SetDrinksFlagNull()
		{
			this._c1DataRow.SetFieldValueNull(11);
		}

		public static string FieldNameDrinksFlag
		{
			get
			{
				return "DrinksFlag";
			}
		}

		public RecipeTypesRow[] GetRecipeTypesRows()
		{
			// The literal matches RelationNameRecipeClasses___RecipeTypes below. Both must change
			// together, and both must match RecipeTypesRow.GetRecipeClassesRow.
			C1.Data.C1DataRow[] c1DataRows = this._c1DataRow.GetChildRows("RecipeClasses - RecipeTypes");
			int count = c1DataRows.Length;
			// The result array is sized to the child count, so a class with no types yields a
			// zero-length array rather than null.
			RecipeTypesRow[] recipeTypesRows = new RecipeTypesRow[count];
			for (int i = 0; i < count; i++)
			{
				// Child rows keep the order GetChildRows returns and are wrapped without Obj's
				// rowset check.
				recipeTypesRows[i] = new RecipeTypesRow(c1DataRows[i]);
			}
			return recipeTypesRows;
		}

		public static string RelationNameRecipeClasses___RecipeTypes
		{
			get
			{
				return "RecipeClasses - RecipeTypes";
			}
		}
	}
}
