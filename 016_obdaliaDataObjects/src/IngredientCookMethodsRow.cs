using C1.Data;
namespace obdalia.DataObjects
{
	/// <summary>
	/// Provides easy, strongly typed access to a Row in the IngredientCookMethods table.</summary>
	public class IngredientCookMethodsRow
	{
		/// <summary>
		/// The wrapped row for one ingredient and cooking method combination; it links upward to an
		/// ingredient and down to facts and daily values.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal IngredientCookMethodsRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Attempts to cast the given C1DataRow as an instance of IngredientCookMethodsRow.</summary>
		/// <returns>
		/// The IngredientCookMethodsRow instance, or null if the C1DataRow is not from the right table.</returns>
		public static IngredientCookMethodsRow Obj(C1DataRow row)
		{
			// Only rows of IngredientCookMethods pass, so the eleven fixed indexes below always
			// address this table's layout.
			if (row == null || !row.CheckFullRowsetName("", "IngredientCookMethods"))
				return null;

			return new IngredientCookMethodsRow(row);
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
				return "IngredientCookMethods";
			}
		}

		public int IngredientCookMethodKey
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
		/// Determines whether the IngredientCookMethodKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsIngredientCookMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the value of the IngredientCookMethodKey value to null.</summary>
		public void SetIngredientCookMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the exact string name of the IngredientCookMethodKey field, for querying.</summary>
		public static string FieldNameIngredientCookMethodKey
		{
			get
			{
				return "IngredientCookMethodKey";
			}
		}

		public int IngredientKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(1);
			}

			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Determines whether the IngredientKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsIngredientKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the value of the IngredientKey value to null.</summary>
		public void SetIngredientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(1);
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

		public int CookMethodKey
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
		/// Determines whether the CookMethodKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsCookMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the value of the CookMethodKey value to null.</summary>
		public void SetCookMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the exact string name of the CookMethodKey field, for querying.</summary>
		public static string FieldNameCookMethodKey
		{
			get
			{
				return "CookMethodKey";
			}
		}

		public string Notes
		{
			get
			{
				return (string) _c1DataRow.GetFieldValueNotNull(3);
			}

			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		/// <summary>
		/// Determines whether the Notes value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the value of the Notes value to null.</summary>
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(3);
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
		/// SizeGrams at index 4 and Size at index 8 are separate fields; setting one never changes
		/// the other.
		/// </summary>
		public float SizeGrams
		{
			get
			{
				return (float) _c1DataRow.GetFieldValueNotNull(4);
			}

			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Determines whether the SizeGrams value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsSizeGramsNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the value of the SizeGrams value to null.</summary>
		public void SetSizeGramsNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns the exact string name of the SizeGrams field, for querying.</summary>
		public static string FieldNameSizeGrams
		{
			get
			{
				return "SizeGrams";
			}
		}

		/// <summary>
		/// Values read from the database are cast to int, so the column must hold a 32-bit integer
		/// or the cast throws.
		/// </summary>
		public int TempID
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
		/// Determines whether the TempID value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsTempIDNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		/// <summary>
		/// Sets the value of the TempID value to null.</summary>
		public void SetTempIDNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns the exact string name of the TempID field, for querying.</summary>
		public static string FieldNameTempID
		{
			get
			{
				return "TempID";
			}
		}

		/// <summary>
		/// Index 6 holds the unit key for Size, separate from the grams value at index 4.
		/// </summary>
		public int SizeUOMKey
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
		/// Determines whether the SizeUOMKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsSizeUOMKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		/// <summary>
		/// Sets the value of the SizeUOMKey value to null.</summary>
		public void SetSizeUOMKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Returns the exact string name of the SizeUOMKey field, for querying.</summary>
		public static string FieldNameSizeUOMKey
		{
			get
			{
				return "SizeUOMKey";
			}
		}

		public int FoodProcessingKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(7);
			}

			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		/// <summary>
		/// Determines whether the FoodProcessingKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFoodProcessingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		/// <summary>
		/// Sets the value of the FoodProcessingKey value to null.</summary>
		public void SetFoodProcessingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		/// <summary>
		/// Returns the exact string name of the FoodProcessingKey field, for querying.</summary>
		public static string FieldNameFoodProcessingKey
		{
			get
			{
				return "FoodProcessingKey";
			}
		}

		public float Size
		{
			get
			{
				return (float) _c1DataRow.GetFieldValueNotNull(8);
			}

			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}

		/// <summary>
		/// Determines whether the Size value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsSizeNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		/// <summary>
		/// Sets the value of the Size value to null.</summary>
		public void SetSizeNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		/// <summary>
		/// Returns the exact string name of the Size field, for querying.</summary>
		public static string FieldNameSize
		{
			get
			{
				return "Size";
			}
		}

		/// <summary>
		/// Non-nullable bool getter: a null value in the row must be tested with
		/// IsPackageUOMFlagNull before reading.
		/// </summary>
		public bool PackageUOMFlag
		{
			get
			{
				return (bool) _c1DataRow.GetFieldValueNotNull(9);
			}

			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}

		/// <summary>
		/// Determines whether the PackageUOMFlag value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsPackageUOMFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		/// <summary>
		/// Sets the value of the PackageUOMFlag value to null.</summary>
		public void SetPackageUOMFlagNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		/// <summary>
		/// Returns the exact string name of the PackageUOMFlag field, for querying.</summary>
		public static string FieldNamePackageUOMFlag
		{
			get
			{
				return "PackageUOMFlag";
			}
		}

		public bool ActiveFlag
		{
			get
			{
				// ActiveFlag is the last field, at index 10, unlike FoodElements and Ingredients
				// where it sits at index 1.
				return (bool) _c1DataRow.GetFieldValueNotNull(10);
			}

			set
			{
				_c1DataRow.SetFieldValue(10, value);
			}
		}

		/// <summary>
		/// Determines whether the ActiveFlag value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}

		/// <summary>
		/// Sets the value of the ActiveFlag value to null.</summary>
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(10);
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
		/// Wraps every child row without checking its table, trusting the relation to return only
		/// IngredientFacts rows.
		/// </summary>
		public IngredientFactsRow[] GetIngredientFactsRows()
		{
			// With no children this gives an empty array, so the method returns an empty result
			// rather than null.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("IngredientCookMethods - IngredientFacts");
            int size = childRows.Length;
            IngredientFactsRow[] result = new IngredientFactsRow[size];
            for (int i = 0; i < size; i++)
            {
				// The internal constructor skips the Obj table check, as the relation already
				// fixes the child table.
				result[i] = new IngredientFactsRow(childRows[i]);
            }
            return result;
		}

		/// <summary>
		/// Returns the relation name between IngredientCookMethods and IngredientFacts.</summary>
		public static string RelationNameIngredientCookMethods___IngredientFacts
		{
			get
			{
				return "IngredientCookMethods - IngredientFacts";
			}
		}

		public Nutr_DailyValueRow[] GetNutr_DailyValueRows()
		{
			// The relation name must match the schema; it has no matching name property in
			// Nutr_DailyValueRow here.
			C1DataRow[] childRows = _c1DataRow.GetChildRows("IngredientCookMethods - Nutr_DailyValue");
            int size = childRows.Length;
            Nutr_DailyValueRow[] result = new Nutr_DailyValueRow[size];
            for (int i = 0; i < size; i++)
            {
				result[i] = new Nutr_DailyValueRow(childRows[i]);
            }
            return result;
		}

		/// <summary>
		/// Returns the relation name between IngredientCookMethods and Nutr_DailyValue.</summary>
		public static string RelationNameIngredientCookMethods___Nutr_DailyValue
		{
			get
			{
				return "IngredientCookMethods - Nutr_DailyValue";
			}
		}

		/// <summary>
		/// Null when this row has no parent ingredient through the relation.
		/// </summary>
		public IngredientsRow GetIngredientsRow()
		{
			C1DataRow parent = _c1DataRow.GetParentRow("Ingredients - IngredientCookMethods");
			return parent == null ? null : new IngredientsRow(parent);
		}
	}
}
