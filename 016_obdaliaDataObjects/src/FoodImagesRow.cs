using C1.Data;
namespace obdalia.DataObjects
{
	/// <summary>
	/// Provides easy, strongly typed access to a Row in the FoodImages table.</summary>
	public class FoodImagesRow
	{
		/// <summary>
		/// The wrapped row; all accessors go straight to it with fixed column indexes.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal FoodImagesRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Attempts to cast the given C1DataRow as an instance of FoodImagesRow.</summary>
		/// <returns>
		/// The FoodImagesRow instance, or null if the C1DataRow is not from the right table.</returns>
		public static FoodImagesRow Obj(C1DataRow row)
		{
			// Returns null for a null row or one from another table, so callers must check the
			// result.
			if (row == null || !row.CheckFullRowsetName("", "FoodImages"))
				return null;

			return new FoodImagesRow(row);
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
				return "FoodImages";
			}
		}

		public int FoodImageKey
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
		/// Determines whether the FoodImageKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFoodImageKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the value of the FoodImageKey value to null.</summary>
		public void SetFoodImageKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the exact string name of the FoodImageKey field, for querying.</summary>
		public static string FieldNameFoodImageKey
		{
			get
			{
				return "FoodImageKey";
			}
		}

		/// <summary>
		/// Binary image data; the getter returns whatever array the row holds and the setter stores
		/// the given array.
		/// </summary>
		public byte[] FoodImage
		{
			get
			{
				// The cast expects the field to hold a byte array; use IsFoodImageNull first when
				// the image may be missing.
				return (byte[]) _c1DataRow.GetFieldValueNotNull(1);
			}

			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Determines whether the FoodImage value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFoodImageNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the value of the FoodImage value to null.</summary>
		public void SetFoodImageNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the exact string name of the FoodImage field, for querying.</summary>
		public static string FieldNameFoodImage
		{
			get
			{
				return "FoodImage";
			}
		}

		public string FoodImageName
		{
			get
			{
				return (string) _c1DataRow.GetFieldValueNotNull(2);
			}

			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Determines whether the FoodImageName value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFoodImageNameNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the value of the FoodImageName value to null.</summary>
		public void SetFoodImageNameNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the exact string name of the FoodImageName field, for querying.</summary>
		public static string FieldNameFoodImageName
		{
			get
			{
				return "FoodImageName";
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
		/// Index 4 is the foreign key that ties this image to its ingredient.
		/// </summary>
		public int IngredientKey
		{
			get
			{
				return (int) _c1DataRow.GetFieldValueNotNull(4);
			}

			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		/// <summary>
		/// Determines whether the IngredientKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsIngredientKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the value of the IngredientKey value to null.</summary>
		public void SetIngredientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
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

		/// <summary>
		/// Null when no ingredient row matches through the relation.
		/// </summary>
		public IngredientsRow GetIngredientsRow()
		{
			// Must match IngredientsRow.RelationNameIngredients___FoodImages exactly, or the
			// parent lookup fails.
			C1DataRow parent = _c1DataRow.GetParentRow("Ingredients - FoodImages");
			return parent == null ? null : new IngredientsRow(parent);
		}
	}
}
