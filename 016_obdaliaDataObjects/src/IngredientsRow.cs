using C1.Data;
namespace obdalia.DataObjects
{
	/// <summary>
	/// Provides easy, strongly typed access to a Row in the Ingredients table.</summary>
	public class IngredientsRow
	{
		/// <summary>
		/// The wrapped row for one ingredient, the parent of food elements, images, cooking
		/// methods, info rows and shopping items.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal IngredientsRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Attempts to cast the given C1DataRow as an instance of IngredientsRow.</summary>
		/// <returns>
		/// The IngredientsRow instance, or null if the C1DataRow is not from the right table.</returns>
		public static IngredientsRow Obj(C1DataRow row)
		{
			// Only rows of the Ingredients table are wrapped; any other table gives null.
			if (row == null || !row.CheckFullRowsetName("", "Ingredients"))
				return null;

			return new IngredientsRow(row);
		}

		/// <summary>
		/// Returns the C1DataRow associated with this object.</summary>
		/// <returns>
		/// The C1DataRow instance containing data for this object.</returns>
		public C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}

		/// <summary>
		/// Returns the table name.</summary>
		public static string TableName
		{
			get
			{
				return "Ingredients";
			}
		}

		public int IngredientKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}

			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Determines whether the IngredientKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsIngredientKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the value of the IngredientKey value to null.</summary>
		public void SetIngredientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the exact string name of the IngredientKey field, for querying.</summary>
		public static string FieldNameIngredientKey
		{
			get
			{
				return "IngredientKey";
			}
		}

		public bool ActiveFlag
		{
			get
			{
				return (bool) _c1DataRow.GetFieldValueNotNull(1);
			}

			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Determines whether the ActiveFlag value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the value of the ActiveFlag value to null.</summary>
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the exact string name of the ActiveFlag field, for querying.</summary>
		public static string FieldNameActiveFlag
		{
			get
			{
				return "ActiveFlag";
			}
		}

		/// <summary>
		/// Index 2 holds the key used by the Nutrients relation that GetNutrientsRow follows.
		/// </summary>
		public int NutrientKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(2);
			}

			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Determines whether the NutrientKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsNutrientKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the value of the NutrientKey value to null.</summary>
		public void SetNutrientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the exact string name of the NutrientKey field, for querying.</summary>
		public static string FieldNameNutrientKey
		{
			get
			{
				return "NutrientKey";
			}
		}

		public int ConserveMethodKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(3);
			}

			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Determines whether the ConserveMethodKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsConserveMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the value of the ConserveMethodKey value to null.</summary>
		public void SetConserveMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns the exact string name of the ConserveMethodKey field, for querying.</summary>
		public static string FieldNameConserveMethodKey
		{
			get
			{
				return "ConserveMethodKey";
			}
		}

		public string Notes
		{
			get
			{
				return (string) _c1DataRow.GetFieldValueNotNull(4);
			}

			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Determines whether the Notes value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the value of the Notes value to null.</summary>
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns the exact string name of the Notes field, for querying.</summary>
		public static string FieldNameNotes
		{
			get
			{
				return "Notes";
			}
		}

		/// <summary>
		/// Getters for these keys throw through the cast when the field is null, so optional keys
		/// need the Is...Null test first.
		/// </summary>
		public int ManufacturerKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(5);
			}

			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		/// <summary>
		/// Determines whether the ManufacturerKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsManufacturerKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		/// <summary>
		/// Sets the value of the ManufacturerKey value to null.</summary>
		public void SetManufacturerKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns the exact string name of the ManufacturerKey field, for querying.</summary>
		public static string FieldNameManufacturerKey
		{
			get
			{
				return "ManufacturerKey";
			}
		}

		public int FoodItemTypeKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(6);
			}

			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		/// <summary>
		/// Determines whether the FoodItemTypeKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFoodItemTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		/// <summary>
		/// Sets the value of the FoodItemTypeKey value to null.</summary>
		public void SetFoodItemTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Returns the exact string name of the FoodItemTypeKey field, for querying.</summary>
		public static string FieldNameFoodItemTypeKey
		{
			get
			{
				return "FoodItemTypeKey";
			}
		}

		public string IngredientName
		{
			get
			{
				return (string) _c1DataRow.GetFieldValueNotNull(7);
			}

			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		/// <summary>
		/// Determines whether the IngredientName value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsIngredientNameNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		/// <summary>
		/// Sets the value of the IngredientName value to null.</summary>
		public void SetIngredientNameNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		/// <summary>
		/// Returns the exact string name of the IngredientName field, for querying.</summary>
		public static string FieldNameIngredientName
		{
			get
			{
				return "IngredientName";
			}
		}

		/// <summary>
		/// Returns a new array each call; an ingredient with no elements gives an empty array,
		/// never null.
		/// </summary>
		public FoodElementsRow[] GetFoodElementsRows()
		{
			// This relation text is also used by FoodElementsRow.GetIngredientsRow, so renaming it
			// means changing both places.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Ingredients - FoodElements");
            int size = childRows.Length;
            FoodElementsRow[] result = new FoodElementsRow[size];
            for (int i = 0; i < size; i++)
            {
				result[i] = new FoodElementsRow(childRows[i]);
            }
            return result;
		}

		/// <summary>
		/// Returns the relation name between Ingredients and FoodElements.</summary>
		public static string RelationNameIngredients___FoodElements
		{
			get
			{
				return "Ingredients - FoodElements";
			}
		}

		public FoodImagesRow[] GetFoodImagesRows()
		{
			// The same relation name is read by FoodImagesRow.GetIngredientsRow.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Ingredients - FoodImages");
            int size = childRows.Length;
            FoodImagesRow[] result = new FoodImagesRow[size];
            for (int i = 0; i < size; i++)
            {
				result[i] = new FoodImagesRow(childRows[i]);
            }
            return result;
		}

		/// <summary>
		/// Returns the relation name between Ingredients and FoodImages.</summary>
		public static string RelationNameIngredients___FoodImages
		{
			get
			{
				return "Ingredients - FoodImages";
			}
		}

		public IngredientCookMethodsRow[] GetIngredientCookMethodsRows()
		{
			// The same relation name is read by IngredientCookMethodsRow.GetIngredientsRow.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Ingredients - IngredientCookMethods");
            int size = childRows.Length;
            IngredientCookMethodsRow[] result = new IngredientCookMethodsRow[size];
            for (int i = 0; i < size; i++)
            {
				result[i] = new IngredientCookMethodsRow(childRows[i]);
            }
            return result;
		}

		/// <summary>
		/// Returns the relation name between Ingredients and IngredientCookMethods.</summary>
		public static string RelationNameIngredients___IngredientCookMethods
		{
			get
			{
				return "Ingredients - IngredientCookMethods";
			}
		}

		public Nutr_FoodItemInfoRow[] GetNutr_FoodItemInfoRows()
		{
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Ingredients - Nutr_FoodItemInfo");
            int size = childRows.Length;
            Nutr_FoodItemInfoRow[] result = new Nutr_FoodItemInfoRow[size];
            for (int i = 0; i < size; i++)
            {
				result[i] = new Nutr_FoodItemInfoRow(childRows[i]);
            }
            return result;
		}

		/// <summary>
		/// Returns the relation name between Ingredients and Nutr_FoodItemInfo.</summary>
		public static string RelationNameIngredients___Nutr_FoodItemInfo
		{
			get
			{
				return "Ingredients - Nutr_FoodItemInfo";
			}
		}

		public Nutr_Ingredient_infoRow[] GetNutr_Ingredient_infoRows()
		{
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Ingredients - Nutr_Ingredient_info");
            int size = childRows.Length;
            Nutr_Ingredient_infoRow[] result = new Nutr_Ingredient_infoRow[size];
            for (int i = 0; i < size; i++)
            {
				result[i] = new Nutr_Ingredient_infoRow(childRows[i]);
            }
            return result;
		}

		/// <summary>
		/// Returns the relation name between Ingredients and Nutr_Ingredient_info.</summary>
		public static string RelationNameIngredients___Nutr_Ingredient_info
		{
			get
			{
				return "Ingredients - Nutr_Ingredient_info";
			}
		}

		public ShoppingItemsRow[] GetShoppingItemsRows()
		{
			// Child rows are wrapped with the internal constructor, so no per-row table check is
			// made.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("Ingredients - ShoppingItems");
            int size = childRows.Length;
            ShoppingItemsRow[] result = new ShoppingItemsRow[size];
            for (int i = 0; i < size; i++)
            {
				result[i] = new ShoppingItemsRow(childRows[i]);
            }
            return result;
		}

		/// <summary>
		/// Returns the relation name between Ingredients and ShoppingItems.</summary>
		public static string RelationNameIngredients___ShoppingItems
		{
			get
			{
				return "Ingredients - ShoppingItems";
			}
		}

		/// <summary>
		/// Null when no Nutrients row is linked to this ingredient.
		/// </summary>
		public NutrientsRow GetNutrientsRow()
		{
			// Here the ingredient is the child side of the relation, unlike the relations above
			// where it is the parent.
			C1DataRow parent = _c1DataRow.GetParentRow("Nutrients - Ingredients");
			return parent == null ? null : new NutrientsRow(parent);
		}
	}
}
