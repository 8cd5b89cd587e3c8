/*
 * Wraps one C1DataRow from the Nutr_DailyValue rowset of ds_nutrients in a typed view with one
 * property per column, reading and writing the wrapped row by column ordinals 0 to 6. Callers get
 * an instance from Obj, which checks the row first. They then use the typed properties, the
 * Is...Null and Set...Null pairs for null values, and GetIngredientCookMethodsRow to reach the
 * parent row. All values live in the wrapped row and the wrapper only holds a reference to it, so
 * two wrappers of the same row see each other's edits.
 */
#pragma warning disable 1591

namespace obdalia.DataObjects.ds_nutrients
{
	
	
	/// <summary>
	///Represents strongly named C1DataRow class.
	///</summary>
	public class Nutr_DailyValueRow
	{
		/// <summary>
		/// The wrapped row. It is assigned only in the constructor, and every accessor below
		/// delegates to it.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		
		/// <summary>
		/// Internal, so code outside this assembly wraps rows through Obj, which adds the null and
		/// rowset-name checks. This constructor performs neither check, so a null row here only
		/// fails, with a NullReferenceException, when a member is first used.
		/// </summary>
		internal Nutr_DailyValueRow(C1.Data.C1DataRow c1DataRow)
		{
			this._c1DataRow = c1DataRow;
		}
		
		/// <summary>
		/// Returns null rather than throwing when the row is null or fails CheckFullRowsetName.
		/// Because &amp;&amp; short-circuits, that check is never called on a null row.
		/// </summary>
		public static Nutr_DailyValueRow Obj(C1.Data.C1DataRow c1Row)
		{
            return c1Row != null && c1Row.CheckFullRowsetName("ds_nutrients", "Nutr_DailyValue") ? new Nutr_DailyValueRow(c1Row) : null;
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
				return "Nutr_DailyValue";
			}
		}
		
		/// <summary>
		/// Column 0. The getter is an unboxing cast, so the value must be a boxed int. A null
		/// column cannot be held by this non-nullable int, which is why IsIngredientFactKeyNull and
		/// SetIngredientFactKeyNull sit beside it.
		/// </summary>
		public int IngredientFactKey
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
		
		public bool IsIngredientFactKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetIngredientFactKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameIngredientFactKey
		{
			get
			{
				return "IngredientFactKey";
			}
		}
		
		public string FactDesc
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
		
		public bool IsFactDescNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetFactDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameFactDesc
		{
			get
			{
				return "FactDesc";
			}
		}
		
		/// <summary>
		/// Column 2 is read as double, while columns 3 and 4 are read as float. An unboxing cast
		/// does not convert, so if a boxed double comes back for a float column, that getter throws
		/// InvalidCastException.
		/// </summary>
		public double PercentDailyValue
		{
			get
			{
				return ((double)(_c1DataRow.GetFieldValueNotNull(2)));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsPercentDailyValueNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetPercentDailyValueNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNamePercentDailyValue
		{
			get
			{
				return "PercentDailyValue";
			}
		}
		
		public float DailyMaxValue
		{
			get
			{
				return ((float)(_c1DataRow.GetFieldValueNotNull(3)));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsDailyMaxValueNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetDailyMaxValueNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameDailyMaxValue
		{
			get
			{
				return "DailyMaxValue";
			}
		}
		
		public float FactAmount
		{
			get
			{
				return ((float)(_c1DataRow.GetFieldValueNotNull(4)));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsFactAmountNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetFactAmountNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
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
				return ((int)(_c1DataRow.GetFieldValueNotNull(5)));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsFactKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetFactKeyNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameFactKey
		{
			get
			{
				return "FactKey";
			}
		}
		
		/// <summary>
		/// Column 6 holds the key that the parent relation used by GetIngredientCookMethodsRow runs
		/// through. Setting it with the setter writes only this row.
		/// </summary>
		public int IngredientCookMethodKey
		{
			get
			{
				return ((int)(_c1DataRow.GetFieldValueNotNull(6)));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}
		
		public bool IsIngredientCookMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}
		
		public void SetIngredientCookMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}
		
		public static string FieldNameIngredientCookMethodKey
		{
			get
			{
				return "IngredientCookMethodKey";
			}
		}

		/// <summary>
		/// Finds the parent through the relation named "IngredientCookMethods - Nutr_DailyValue"
		/// and returns null when there is none. Otherwise it wraps the parent with its constructor
		/// directly, so no rowset-name check like Obj's is made on it.
		/// </summary>
		public IngredientCookMethodsRow GetIngredientCookMethodsRow()
		{
			C1.Data.C1DataRow cr = _c1DataRow.GetParentRow("IngredientCookMethods - Nutr_DailyValue");

			IngredientCookMethodsRow r;

            if (cr == null)
            {
                r = null;
            }
            else
            {
                r = new IngredientCookMethodsRow(cr);
            }

			return r;
		}
	}
}

#pragma warning restore 1591
