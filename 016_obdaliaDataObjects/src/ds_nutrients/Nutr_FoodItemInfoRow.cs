/*
 * Typed wrapper over one Nutr_FoodItemInfo row of ds_nutrients with five columns at ordinals 0 to
 * 4, each with a getter, a setter, null helpers and a name constant. Besides column access, it
 * moves up to the Ingredients parent row through one named relation. It moves down to
 * ShoppingItems child rows through another, wrapping each result. Obj is the checked way to create
 * an instance, and all state stays in the wrapped C1DataRow.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_FoodItemInfoRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal Nutr_FoodItemInfoRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Null-safe factory: a null row or one failing CheckFullRowsetName gives null, not an
		/// exception.
		/// </summary>
		public static Nutr_FoodItemInfoRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_FoodItemInfo") ? new Nutr_FoodItemInfoRow(c1Row) : null;
		}
		
		public C1.Data.C1DataRow Row
		{
			get
			{
				return _c1DataRow;
			}
		}
		
		public static string TableViewName
		{
			get
			{
				return "Nutr_FoodItemInfo";
			}
		}
		
		/// <summary>
		/// Column 0, unboxed as int. Whether the column is null can only be tested through
		/// IsIngredientKeyNull.
		/// </summary>
		public int IngredientKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(0)));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsIngredientKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetIngredientKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameIngredientKey
		{
			get
			{
				return "IngredientKey";
			}
		}
		
		public string FoodItemTypeDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(1)));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsFoodItemTypeDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetFoodItemTypeDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameFoodItemTypeDesc
		{
			get
			{
				return "FoodItemTypeDesc";
			}
		}
		
		public string ManufacturerDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsManufacturerDescNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetManufacturerDescNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameManufacturerDesc
		{
			get
			{
				return "ManufacturerDesc";
			}
		}
		
		public string ConservationMethodDesc
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsConservationMethodDescNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetConservationMethodDescNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameConservationMethodDesc
		{
			get
			{
				return "ConservationMethodDesc";
			}
		}
		
		public string IngredientName
		{
			get
			{
				return ((string)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsIngredientNameNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetIngredientNameNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameIngredientName
		{
			get
			{
				return "IngredientName";
			}
		}

		/// <summary>
		/// Follows the relation "Ingredients - Nutr_FoodItemInfo" to the parent and returns null
		/// when there is none. The parent is wrapped by its constructor, without Obj's rowset
		/// check.
		/// </summary>
		public IngredientsRow GetIngredientsRow()
		{
			C1.Data.C1DataRow cr = _c1DataRow.GetParentRow("Ingredients - Nutr_FoodItemInfo");

			IngredientsRow r;

            if (cr == null)
            {
                r = null;
            }
            else
            {
                r = new IngredientsRow(cr);
            }

			return r;
		}
		
		/// <summary>
		/// Builds an array of the same length as the child rows from "Nutr_FoodItemInfo -
		/// ShoppingItems" and wraps each one in order. With no children the result is an empty
		/// array, not null. The wrappers skip any rowset-name check.
		/// </summary>
		public ShoppingItemsRow[] GetShoppingItemsRows()
		{
			C1.Data.C1DataRow[] cra = _c1DataRow.GetChildRows("Nutr_FoodItemInfo - ShoppingItems");

			int l = cra.Length;
			ShoppingItemsRow[] ra = new ShoppingItemsRow[l];

			for(int i=0; i < l; i++)
			{
				ra[i] = new ShoppingItemsRow(cra[i]);

			}		
			return ra;
		}
		
		/// <summary>
		/// Holds the same text as the literal in GetShoppingItemsRows. They are separate copies, so
		/// changing one leaves the other as it was.
		/// </summary>
		public static string RelationNameNutr_FoodItemInfo___ShoppingItems
		{
			get
			{
				return "Nutr_FoodItemInfo - ShoppingItems";
			}
		}
	}
}

#pragma warning restore 1591
