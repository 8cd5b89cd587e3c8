/*
 * Wraps one row of the Recip_Ingredients rowset in typed accessors over a C1DataRow. Obj is the
 * checked entry point: it returns null for a null row or one that fails the rowset-name check, and
 * otherwise wraps the row. Every property then reads or writes that one row by a fixed column
 * ordinal from 0 to 9. Each column has a typed getter and setter, an Is...Null test, a Set...Null
 * call and a static column-name string.
 */
namespace dl_recipies.DataObjects
{
	public class Recip_IngredientsRow
	{
		/// <summary>
		/// The wrapper's only state; every accessor below reads or writes through this one row
		/// reference.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		/// <summary>
		/// Internal and unchecked: code in the same assembly can wrap any row here without the
		/// rowset-name test that Obj applies.
		/// </summary>
		internal Recip_IngredientsRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		/// <summary>
		/// Returns null rather than throwing when the row is null or fails CheckFullRowsetName for
		/// Recip_Ingredients, so callers must test the result before use; the null test
		/// short-circuits, so CheckFullRowsetName is never called on a null row.
		/// </summary>
		public static Recip_IngredientsRow Obj(C1.Data.C1DataRow r )
		{
			if ( r == null || ! r.CheckFullRowsetName( "", "Recip_Ingredients" ) )
			{
				return null;
			}
			return new Recip_IngredientsRow( r );
		}

		public C1.Data.C1DataRow Row 
		{
			get
			{
				return _c1DataRow;
			}
		}

		public static string TableName 
		{
			get
			{
				return "Recip_Ingredients";
			}
		}

		public int IngredientCookMethodKey 
		{
			get
			{
				// The cast is an unboxing, so it succeeds only if column 0 holds a boxed int; a
				// boxed long or short throws InvalidCastException.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set
			{
				// Ordinal 0 must stay the same across the getter, setter, null test and null
				// setter for this field, or they would touch different columns.
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsIngredientCookMethodKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(0));
		}

		public void SetIngredientCookMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns the column name as text, for code that addresses the field by name rather than
		/// by ordinal.
		/// </summary>
		public static string FieldNameIngredientCookMethodKey 
		{
			get
			{
				return "IngredientCookMethodKey";
			}
		}

		public string NutrientDesc 
		{
			get
			{
				// A null reference passes the string cast unchanged, but any non-string object
				// throws InvalidCastException; the same holds for every string column below.
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsNutrientDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetNutrientDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameNutrientDesc 
		{
			get
			{
				return "NutrientDesc";
			}
		}

		public string NutrientTypeDesc 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsNutrientTypeDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(2));
		}

		public void SetNutrientTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameNutrientTypeDesc 
		{
			get
			{
				return "NutrientTypeDesc";
			}
		}

		public string IngredientDesc 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsIngredientDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(3));
		}

		public void SetIngredientDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameIngredientDesc 
		{
			get
			{
				return "IngredientDesc";
			}
		}

		public string Conservation_Method 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsConservation_MethodNull()
		{
			return (_c1DataRow.IsFieldValueNull(4));
		}

		public void SetConservation_MethodNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// The column name has a space where the property name has an underscore, so use this
		/// string, not the property name, when addressing the column by name.
		/// </summary>
		public static string FieldNameConservation_Method 
		{
			get
			{
				return "Conservation Method";
			}
		}

		public string Cook_Method 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(5));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsCook_MethodNull()
		{
			return (_c1DataRow.IsFieldValueNull(5));
		}

		public void SetCook_MethodNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameCook_Method 
		{
			get
			{
				return "Cook Method";
			}
		}

		public string Unit_of_Measure 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(6));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsUnit_of_MeasureNull()
		{
			return (_c1DataRow.IsFieldValueNull(6));
		}

		public void SetUnit_of_MeasureNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameUnit_of_Measure 
		{
			get
			{
				return "Unit of Measure";
			}
		}

		public string Food_Item_Name 
		{
			get
			{
				// The ordinals follow declaration order, so Food_Item_Name is column 7; if the
				// rowset's column order changes, each later ordinal in this class must change with
				// it.
				return (string)(_c1DataRow.GetFieldValueNotNull(7));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsFood_Item_NameNull()
		{
			return (_c1DataRow.IsFieldValueNull(7));
		}

		public void SetFood_Item_NameNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameFood_Item_Name 
		{
			get
			{
				return "Food Item Name";
			}
		}

		public string Manufacturer 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(8));
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}

		public bool IsManufacturerNull()
		{
			return (_c1DataRow.IsFieldValueNull(8));
		}

		public void SetManufacturerNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameManufacturer 
		{
			get
			{
				return "Manufacturer";
			}
		}

		public string Processing 
		{
			get
			{
				// Ordinal 9 is the last column this wrapper touches, making Processing the tenth
				// field.
				return (string)(_c1DataRow.GetFieldValueNotNull(9));
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}

		public bool IsProcessingNull()
		{
			return (_c1DataRow.IsFieldValueNull(9));
		}

		public void SetProcessingNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameProcessing 
		{
			get
			{
				return "Processing";
			}
		}
	}
}
