using C1.Data;
namespace obdalia.DataObjects
{
	/// <summary>
	/// Provides easy, strongly typed access to a Row in the FoodElements table.</summary>
	public class FoodElementsRow
	{
		/// <summary>
		/// The wrapped row; every property reads and writes it directly, so changes show at once in
		/// the underlying row.
		/// </summary>
		private C1DataRow _c1DataRow;

		/// <summary>
		/// Internal so callers outside the assembly go through Obj, which checks the table name
		/// first.
		/// </summary>
		internal FoodElementsRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Attempts to cast the given C1DataRow as an instance of FoodElementsRow.</summary>
		/// <returns>
		/// The FoodElementsRow instance, or null if the C1DataRow is not from the right table.</returns>
		public static FoodElementsRow Obj(C1DataRow row)
		{
			// Rejects rows from any other table, so the fixed field indexes below are only applied
			// to FoodElements rows.
			if (row == null || !row.CheckFullRowsetName("", "FoodElements"))
				return null;

			return new FoodElementsRow(row);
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
				return "FoodElements";
			}
		}

		/// <summary>
		/// Field indexes are positional: reordering the table's columns without updating these
		/// numbers reads the wrong field.
		/// </summary>
		public int FoodElementKey
		{
			get
			{
				// GetFieldValueNotNull is used for every getter, so test IsFoodElementKeyNull
				// first on a row that may hold null.
				return (int) _c1DataRow.GetFieldValueNotNull(0);
			}

			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		/// <summary>
		/// Determines whether the FoodElementKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFoodElementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the value of the FoodElementKey value to null.</summary>
		public void SetFoodElementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the exact string name of the FoodElementKey field, for querying.</summary>
		public static string FieldNameFoodElementKey
		{
			get
			{
				return "FoodElementKey";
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
		/// Stored and returned as float, so a value like 12.5 round-trips but long decimals may
		/// lose precision.
		/// </summary>
		public float Percentage
		{
			get
			{
				return (float) _c1DataRow.GetFieldValueNotNull(2);
			}

			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		/// <summary>
		/// Determines whether the Percentage value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsPercentageNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the value of the Percentage value to null.</summary>
		public void SetPercentageNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the exact string name of the Percentage field, for querying.</summary>
		public static string FieldNamePercentage
		{
			get
			{
				return "Percentage";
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
		/// Index 4 holds FoodKey, while the parent link below uses the Ingredients relation rather
		/// than this field name.
		/// </summary>
		public int FoodKey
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
		/// Determines whether the FoodKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFoodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the value of the FoodKey value to null.</summary>
		public void SetFoodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns the exact string name of the FoodKey field, for querying.</summary>
		public static string FieldNameFoodKey
		{
			get
			{
				return "FoodKey";
			}
		}

		public int ElementKey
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
		/// Determines whether the ElementKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsElementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		/// <summary>
		/// Sets the value of the ElementKey value to null.</summary>
		public void SetElementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns the exact string name of the ElementKey field, for querying.</summary>
		public static string FieldNameElementKey
		{
			get
			{
				return "ElementKey";
			}
		}

		/// <summary>
		/// Returns null when the row has no parent through this relation, for example when its key
		/// matches no ingredient.
		/// </summary>
		public IngredientsRow GetIngredientsRow()
		{
			// The relation name must match the schema exactly; it is the same text as
			// IngredientsRow.RelationNameIngredients___FoodElements.
			C1DataRow parent = _c1DataRow.GetParentRow("Ingredients - FoodElements");
			return parent == null ? null : new IngredientsRow(parent);
		}
	}
}
