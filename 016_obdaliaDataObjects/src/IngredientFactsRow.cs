using C1.Data;
namespace obdalia.DataObjects
{
	/// <summary>
	/// Provides easy, strongly typed access to a Row in the IngredientFacts table.</summary>
	public class IngredientFactsRow
	{
		/// <summary>
		/// The wrapped row for one nutrient fact amount under an ingredient cooking method.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal IngredientFactsRow(C1DataRow row)
		{
			_c1DataRow = row;
		}

		/// <summary>
		/// Attempts to cast the given C1DataRow as an instance of IngredientFactsRow.</summary>
		/// <returns>
		/// The IngredientFactsRow instance, or null if the C1DataRow is not from the right table.</returns>
		public static IngredientFactsRow Obj(C1DataRow row)
		{
			// Null for a null row or one from another table, so callers must check before use.
			if (row == null || !row.CheckFullRowsetName("", "IngredientFacts"))
				return null;

			return new IngredientFactsRow(row);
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
				return "IngredientFacts";
			}
		}

		public int IngredientFactKey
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
		/// Determines whether the IngredientFactKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsIngredientFactKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		/// <summary>
		/// Sets the value of the IngredientFactKey value to null.</summary>
		public void SetIngredientFactKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the exact string name of the IngredientFactKey field, for querying.</summary>
		public static string FieldNameIngredientFactKey
		{
			get
			{
				return "IngredientFactKey";
			}
		}

		/// <summary>
		/// Stored as float; a null amount must be checked with IsFactAmountNull, as the getter does
		/// not allow null.
		/// </summary>
		public float FactAmount
		{
			get
			{
				return (float) _c1DataRow.GetFieldValueNotNull(1);
			}

			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		/// <summary>
		/// Determines whether the FactAmount value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFactAmountNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		/// <summary>
		/// Sets the value of the FactAmount value to null.</summary>
		public void SetFactAmountNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns the exact string name of the FactAmount field, for querying.</summary>
		public static string FieldNameFactAmount
		{
			get
			{
				return "FactAmount";
			}
		}

		public int FactKey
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
		/// Determines whether the FactKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsFactKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		/// <summary>
		/// Sets the value of the FactKey value to null.</summary>
		public void SetFactKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns the exact string name of the FactKey field, for querying.</summary>
		public static string FieldNameFactKey
		{
			get
			{
				return "FactKey";
			}
		}

		public string NutrientFactNotes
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
		/// Determines whether the NutrientFactNotes value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsNutrientFactNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}

		/// <summary>
		/// Sets the value of the NutrientFactNotes value to null.</summary>
		public void SetNutrientFactNotesNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns the exact string name of the NutrientFactNotes field, for querying.</summary>
		public static string FieldNameNutrientFactNotes
		{
			get
			{
				return "NutrientFactNotes";
			}
		}

		/// <summary>
		/// Index 4 is the foreign key to the owning IngredientCookMethods row.
		/// </summary>
		public int IngredientCookMethodKey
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
		/// Determines whether the IngredientCookMethodKey value is null.</summary>
		/// <returns>
		/// Returns true if the value is null; otherwise false.</returns>
		public bool IsIngredientCookMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		/// <summary>
		/// Sets the value of the IngredientCookMethodKey value to null.</summary>
		public void SetIngredientCookMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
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

		/// <summary>
		/// Returns null when no cooking method row is linked, for example after the key is set to
		/// null.
		/// </summary>
		public IngredientCookMethodsRow GetIngredientCookMethodsRow()
		{
			// Same relation text as
			// IngredientCookMethodsRow.RelationNameIngredientCookMethods___IngredientFacts; both
			// must change together.
			C1DataRow parent = _c1DataRow.GetParentRow("IngredientCookMethods - IngredientFacts");
			return parent == null ? null : new IngredientCookMethodsRow(parent);
		}
	}
}
