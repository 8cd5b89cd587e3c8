/*
 * Wraps a Recip_Nutrients row as typed properties over ordinals 0 to 3 of a C1DataRow: an int key
 * followed by three string columns. Obj is the checked factory, returning null unless the row is
 * non-null and passes the Recip_Nutrients rowset-name check. Every property then reads or writes
 * the same wrapped row, with Is...Null and Set...Null members for each column.
 */
namespace dl_recipies.DataObjects
{
	public class Recip_NutrientsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Recip_NutrientsRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		public static Recip_NutrientsRow Obj(C1.Data.C1DataRow r )
		{
			// The test short-circuits, so a null row returns null without ever reaching
			// CheckFullRowsetName.
			if ( r == null || ! r.CheckFullRowsetName( "", "Recip_Nutrients" ) )
			{
				return null;
			}
			return new Recip_NutrientsRow( r );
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
				return "Recip_Nutrients";
			}
		}

		public int NutrientKey 
		{
			get
			{
				// Unboxing cast: works only when column 0 holds a boxed int, otherwise
				// InvalidCastException.
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsNutrientKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(0));
		}

		public void SetNutrientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameNutrientKey 
		{
			get
			{
				return "NutrientKey";
			}
		}

		public string Nutrient 
		{
			get
			{
				return (string)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsNutrientNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetNutrientNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameNutrient 
		{
			get
			{
				return "Nutrient";
			}
		}

		public string Type 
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

		public bool IsTypeNull()
		{
			return (_c1DataRow.IsFieldValueNull(2));
		}

		public void SetTypeNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameType 
		{
			get
			{
				return "Type";
			}
		}

		public string NutritientGroupDesc 
		{
			get
			{
				// Reads ordinal 3; a null reference passes the string cast, while a non-string
				// value throws InvalidCastException.
				return (string)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsNutritientGroupDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(3));
		}

		public void SetNutritientGroupDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameNutritientGroupDesc 
		{
			get
			{
				return "NutritientGroupDesc";
			}
		}
	}
}
