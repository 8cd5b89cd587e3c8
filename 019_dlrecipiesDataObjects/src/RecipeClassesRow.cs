/*
 * Wraps a RecipeClasses row: an int key at ordinal 0, a string description at 1 and ten bool flags
 * at ordinals 2 to 11. Obj returns null for a null row or one failing the rowset-name check, and
 * every property reads or writes the single wrapped row by ordinal. GetRecipeTypesRows goes
 * downward rather than up to a parent, collecting every child row under the RecipeClasses -
 * RecipeTypes relation.
 */
namespace dl_recipies.DataObjects
{
	public class RecipeClassesRow
	{
		/// <summary>
		/// All accessors share this one row reference and the wrapper keeps no other state, so two
		/// wrappers over the same row read the same values.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;
		internal RecipeClassesRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		public static RecipeClassesRow Obj(C1.Data.C1DataRow r )
		{
			// The test short-circuits, so a null row returns null without calling
			// CheckFullRowsetName.
			if ( r == null || ! r.CheckFullRowsetName( "", "RecipeClasses" ) )
			{
				return null;
			}
			return new RecipeClassesRow( r );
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
				return "RecipeClasses";
			}
		}

		public int RecipeClassKey 
		{
			get
			{
				return (int)(_c1DataRow.GetFieldValueNotNull(0));
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public bool IsRecipeClassKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(0));
		}

		public void SetRecipeClassKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeClassKey 
		{
			get
			{
				return "RecipeClassKey";
			}
		}

		public string RecipeClassDesc 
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

		public bool IsRecipeClassDescNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetRecipeClassDescNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameRecipeClassDesc 
		{
			get
			{
				return "RecipeClassDesc";
			}
		}

		public bool ActiveFlag 
		{
			get
			{
				// Each bool flag unboxes its column, so the stored value must be a boxed bool; a
				// boxed 0 or 1 throws InvalidCastException.
				return (bool)(_c1DataRow.GetFieldValueNotNull(2));
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public bool IsActiveFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(2));
		}

		public void SetActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameActiveFlag 
		{
			get
			{
				return "ActiveFlag";
			}
		}

		public bool MainDishFlag 
		{
			get
			{
				// The flags run in declaration order from MainDishFlag at ordinal 3 to DrinksFlag
				// at ordinal 11; if the rowset's column order changes, every ordinal from here
				// down must change with it.
				return (bool)(_c1DataRow.GetFieldValueNotNull(3));
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public bool IsMainDishFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(3));
		}

		public void SetMainDishFlagNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameMainDishFlag 
		{
			get
			{
				return "MainDishFlag";
			}
		}

		public bool SoupsFlag 
		{
			get
			{
				return (bool)(_c1DataRow.GetFieldValueNotNull(4));
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public bool IsSoupsFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(4));
		}

		public void SetSoupsFlagNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameSoupsFlag 
		{
			get
			{
				return "SoupsFlag";
			}
		}

		public bool BakedFlag 
		{
			get
			{
				return (bool)(_c1DataRow.GetFieldValueNotNull(5));
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public bool IsBakedFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(5));
		}

		public void SetBakedFlagNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameBakedFlag 
		{
			get
			{
				return "BakedFlag";
			}
		}

		public bool FruitsFlag 
		{
			get
			{
				return (bool)(_c1DataRow.GetFieldValueNotNull(6));
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public bool IsFruitsFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(6));
		}

		public void SetFruitsFlagNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameFruitsFlag 
		{
			get
			{
				return "FruitsFlag";
			}
		}

		public bool SideFlag 
		{
			get
			{
				return (bool)(_c1DataRow.GetFieldValueNotNull(7));
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public bool IsSideFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(7));
		}

		public void SetSideFlagNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameSideFlag 
		{
			get
			{
				return "SideFlag";
			}
		}

		public bool SweetsFlag 
		{
			get
			{
				return (bool)(_c1DataRow.GetFieldValueNotNull(8));
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}

		public bool IsSweetsFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(8));
		}

		public void SetSweetsFlagNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameSweetsFlag 
		{
			get
			{
				return "SweetsFlag";
			}
		}

		public bool AppetizerFlag 
		{
			get
			{
				return (bool)(_c1DataRow.GetFieldValueNotNull(9));
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}

		public bool IsAppetizerFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(9));
		}

		public void SetAppetizerFlagNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameAppetizerFlag 
		{
			get
			{
				return "AppetizerFlag";
			}
		}

		public bool Specialflag 
		{
			get
			{
				return (bool)(_c1DataRow.GetFieldValueNotNull(10));
			}
			set
			{
				_c1DataRow.SetFieldValue(10, value);
			}
		}

		public bool IsSpecialflagNull()
		{
			return (_c1DataRow.IsFieldValueNull(10));
		}

		public void SetSpecialflagNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameSpecialflag 
		{
			get
			{
				return "Specialflag";
			}
		}

		public bool DrinksFlag 
		{
			get
			{
				return (bool)(_c1DataRow.GetFieldValueNotNull(11));
			}
			set
			{
				_c1DataRow.SetFieldValue(11, value);
			}
		}

		public bool IsDrinksFlagNull()
		{
			return (_c1DataRow.IsFieldValueNull(11));
		}

		public void SetDrinksFlagNull()
		{
			_c1DataRow.SetFieldValueNull(11);
		}

		public static string FieldNameDrinksFlag 
		{
			get
			{
				return "DrinksFlag";
			}
		}

		/// <summary>
		/// Collects every child row of this class under the named relation and wraps each one,
		/// keeping the order GetChildRows returns; with no children it returns a zero-length array.
		/// </summary>
		public RecipeTypesRow[] GetRecipeTypesRows()
		{
			C1.Data.C1DataRow[] lcrContent = _c1DataRow.GetChildRows( "RecipeClasses - RecipeTypes" );
			int nc = lcrContent.Length;
			// Array size equals the child count; the uint cast leaves a non-negative length
			// unchanged, so 4 children give a four-element array that the loop below fills.
			RecipeTypesRow[] lctContent = new RecipeTypesRow[ (uint)nc ];
			for ( int lxC = 0; lxC < nc; lxC++ )
			{
				// Uses the internal constructor directly, so children are not checked against the
				// RecipeTypes rowset name the way Obj would check them.
				lctContent[lxC] = new RecipeTypesRow( lcrContent[lxC] );
			}

			return lctContent;
		}

		/// <summary>
		/// Returns the same relation string that GetRecipeTypesRows passes to GetChildRows, for
		/// callers that need the relation by name.
		/// </summary>
		public static string RelationNameRecipeClasses___RecipeTypes 
		{
			get
			{
				return "RecipeClasses - RecipeTypes";
			}
		}
	}
}
