/*
 * Wraps one MealPlanRecipes row in a C1DataRow. Typed properties cover its six columns, read and
 * written by ordinal 0 through 5, and each column has a null test, a null setter and a static
 * column name. Child MealIntake rows and the parent MealPlanTiming row are reached through named
 * relations, and Obj gives a checked entry from a raw row.
 */
namespace mirolix.DataObjects
{
	public class MealPlanRecipesRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		
		internal MealPlanRecipesRow(C1.Data.C1DataRow dr)
		{
			_c1DataRow = dr;
		}
	
		/// <summary>
		/// Gives null when dr is null or its table is not MealPlanRecipes, so a row from the wrong
		/// table is never wrapped through this path.
		/// </summary>
		public static MealPlanRecipesRow Obj(C1.Data.C1DataRow dr)
		{
			if (dr == null || dr.CheckFullRowsetName("", MealPlanRecipesRow.TableName) == false)
				return null;
			return new MealPlanRecipesRow(dr);
		}
		
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}
		
		public static string TableName
		{
			get { return "MealPlanRecipes"; }
		}
	
		public int MealPlanRecipeKey
		{
			get
			{
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}
		
		public bool IsMealPlanRecipeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}
		
		public void SetMealPlanRecipeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}
		
		public static string FieldNameMealPlanRecipeKey
		{
			get { return "MealPlanRecipeKey"; }
		}
	
		public bool ActiveFlag
		{
			get
			{
				// ActiveFlag is column 1 here but column 2 in MealPlanDaysRow, because ordinals
				// are per table and cannot be copied between wrappers.
				return (System.Boolean)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}
		
		public bool IsActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}
		
		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}
		
		public static string FieldNameActiveFlag
		{
			get { return "ActiveFlag"; }
		}
	
		public int MealPlanTimingKey
		{
			get
			{
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}
		
		public bool IsMealPlanTimingKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}
		
		public void SetMealPlanTimingKeyNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}
		
		public static string FieldNameMealPlanTimingKey
		{
			get { return "MealPlanTimingKey"; }
		}
	
		public int RecipeKey
		{
			get
			{
				return (System.Int32)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}
		
		public bool IsRecipeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(3);
		}
		
		public void SetRecipeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}
		
		public static string FieldNameRecipeKey
		{
			get { return "RecipeKey"; }
		}
	
		public string Notes
		{
			get
			{
				return (System.String)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}
		
		public bool IsNotesNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}
		
		public void SetNotesNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}
		
		public static string FieldNameNotes
		{
			get { return "Notes"; }
		}
	
		public float Servings
		{
			get
			{
				// Servings is unboxed directly as a single-precision float. The stored value must
				// therefore be a float, since unboxing to a different numeric type throws.
				return (System.Single)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}
		
		public bool IsServingsNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}
		
		public void SetServingsNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}
		
		public static string FieldNameServings
		{
			get { return "Servings"; }
		}
	
		public MealIntakeRow[] GetMealIntakeRows()
		{
			// Returns an empty array when the recipe has no intake rows. The literal matches
			// RelationNameMealPlanRecipes___MealIntake.
			C1.Data.C1DataRow[] drs = _c1DataRow.GetChildRows("MealPlanRecipes - MealIntake");
			int c = drs.Length;
			MealIntakeRow[] objs = new MealIntakeRow[c];
			for (int i = 0; i < c; i++)
				objs[i] = new MealIntakeRow(drs[i]);
			return objs;
		}
		
		public static string RelationNameMealPlanRecipes___MealIntake { get { return "MealPlanRecipes - MealIntake"; } }
	
		public MealPlanTimingRow GetMealPlanTimingRow()
		{
			// Reads the parent through the relation named from MealPlanTiming. It returns null
			// when there is no parent, and otherwise wraps the parent without the table check that
			// Obj makes.
			C1.Data.C1DataRow dr = _c1DataRow.GetParentRow("MealPlanTiming - MealPlanRecipes");
			if (dr == null)
				return null;
			return new MealPlanTimingRow(dr);
		}
	}
}
