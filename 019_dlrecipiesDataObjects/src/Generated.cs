/*
 * Typed wrappers over C1.Data.C1DataRow objects, one class per table, each holding a single row
 * reference and reading and writing its fields by fixed column ordinal. Callers turn a raw row
 * into a wrapper through the static Obj method. Obj returns null for a null row or one that fails
 * the check against the class's TableName. The typed properties cast the stored object on read and
 * write straight back to the same row on set, while the paired Is...Null and Set...Null methods
 * handle nulls. Relation methods reach child or parent rows by relation name string and wrap each
 * result in a new object of the related class, so navigation can chain across tables without
 * touching raw rows.
 */
using System;
using C1.Data;

/// <summary>
/// Has no fields and no members besides an empty public constructor.
/// </summary>
public class C1DataObjectsAssemblyManager
{
	public C1DataObjectsAssemblyManager()
	{
	}
}

namespace dl_recipies.DataObjects
{
// *** Rows() Class for table [IngredientCookMethods] ***********************************

	public class IngredientCookMethodsRow
	{
		/// <summary>
		/// The only state of the wrapper; every property and method reads or writes through this
		/// reference, so a change made here is visible to any other wrapper or code holding the
		/// same row.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		/// <summary>
		/// Internal, so outside this assembly a wrapper can only be got through Obj, which runs the
		/// table check; the relation methods in this assembly call it directly and skip that check.
		/// </summary>
		internal IngredientCookMethodsRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		public static IngredientCookMethodsRow Obj(C1.Data.C1DataRow tableRow)
		{
			// Order matters: the null test runs first, so CheckFullRowsetName is never called on a
			// null row. A row that fails the check against TableName gives null, not an exception,
			// so callers must test the result.
			if (tableRow == null  ||  !tableRow.CheckFullRowsetName(String.Empty, TableName))
				return null;
			return new IngredientCookMethodsRow(tableRow);
		}


		/// <summary>
		/// Exposes the wrapped row for code that needs the raw C1 API; each relation call builds
		/// new wrapper objects, so two wrappers over one row are different objects and should be
		/// compared through this property.
		/// </summary>
		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}


		/// <summary>
		/// Obj compares rows against this value, so it must match the table name the row's rowset
		/// check expects.
		/// </summary>
		public static string TableName
		{
			get {return "IngredientCookMethods";}
		}


// columns

		public Int32 IngredientCookMethodKey
		{
			// Ordinal 0 ties this property to the first column; if the table's column order
			// changes, every index in this class must move with it. The cast unboxes, so the
			// stored object must be exactly a boxed Int32.
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		/// <summary>
		/// The getter casts without a null test of its own, so check this first when the column may
		/// hold null.
		/// </summary>
		public bool IsIngredientCookMethodKeyNull()
		{return _c1DataRow.IsFieldValueNull(0);}
		/// <summary>
		/// Writes null straight into the row; the typed setter cannot do this because Int32 is a
		/// value type.
		/// </summary>
		public void SetIngredientCookMethodKeyNull()
		{_c1DataRow.SetFieldValueNull(0);}

		/// <summary>
		/// Gives the column name as text for code that addresses the field by name instead of by
		/// ordinal.
		/// </summary>
		public static string FieldNameIngredientCookMethodKey
			{get {return "IngredientCookMethodKey";}}


		public Int32 IngredientKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsIngredientKeyNull()
		{return _c1DataRow.IsFieldValueNull(1);}
		public void SetIngredientKeyNull()
		{_c1DataRow.SetFieldValueNull(1);}

		public static string FieldNameIngredientKey
			{get {return "IngredientKey";}}


		public Int32 CookMethodKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsCookMethodKeyNull()
		{return _c1DataRow.IsFieldValueNull(2);}
		public void SetCookMethodKeyNull()
		{_c1DataRow.SetFieldValueNull(2);}

		public static string FieldNameCookMethodKey
			{get {return "CookMethodKey";}}


		/// <summary>
		/// For a String column the cast is a reference conversion, so any non-string object in the
		/// field makes the getter throw InvalidCastException.
		/// </summary>
		public String Notes
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsNotesNull()
		{return _c1DataRow.IsFieldValueNull(3);}
		public void SetNotesNull()
		{_c1DataRow.SetFieldValueNull(3);}

		public static string FieldNameNotes
			{get {return "Notes";}}


		/// <summary>
		/// Unboxing needs a boxed Single here; an Int32 or Double stored at ordinal 4 would not
		/// convert through this cast, even when the number would fit.
		/// </summary>
		public float SizeGrams
		{
			get {return (float)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsSizeGramsNull()
		{return _c1DataRow.IsFieldValueNull(4);}
		public void SetSizeGramsNull()
		{_c1DataRow.SetFieldValueNull(4);}

		public static string FieldNameSizeGrams
			{get {return "SizeGrams";}}


		public Int32 TempID
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsTempIDNull()
		{return _c1DataRow.IsFieldValueNull(5);}
		public void SetTempIDNull()
		{_c1DataRow.SetFieldValueNull(5);}

		public static string FieldNameTempID
			{get {return "TempID";}}


		public Int32 SizeUOMKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}
		public bool IsSizeUOMKeyNull()
		{return _c1DataRow.IsFieldValueNull(6);}
		public void SetSizeUOMKeyNull()
		{_c1DataRow.SetFieldValueNull(6);}

		public static string FieldNameSizeUOMKey
			{get {return "SizeUOMKey";}}


		public Int32 FoodProcessingKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(7);}
			set {_c1DataRow.SetFieldValue(7, value);}
		}
		public bool IsFoodProcessingKeyNull()
		{return _c1DataRow.IsFieldValueNull(7);}
		public void SetFoodProcessingKeyNull()
		{_c1DataRow.SetFieldValueNull(7);}

		public static string FieldNameFoodProcessingKey
			{get {return "FoodProcessingKey";}}


		public float Size
		{
			get {return (float)_c1DataRow.GetFieldValueNotNull(8);}
			set {_c1DataRow.SetFieldValue(8, value);}
		}
		public bool IsSizeNull()
		{return _c1DataRow.IsFieldValueNull(8);}
		public void SetSizeNull()
		{_c1DataRow.SetFieldValueNull(8);}

		public static string FieldNameSize
			{get {return "Size";}}


		/// <summary>
		/// Boolean columns follow the same pattern; PackageUOMFlag at ordinal 9 and ActiveFlag at
		/// 10 are the last two, so this table spans ordinals 0 through 10.
		/// </summary>
		public bool PackageUOMFlag
		{
			get {return (bool)_c1DataRow.GetFieldValueNotNull(9);}
			set {_c1DataRow.SetFieldValue(9, value);}
		}
		public bool IsPackageUOMFlagNull()
		{return _c1DataRow.IsFieldValueNull(9);}
		public void SetPackageUOMFlagNull()
		{_c1DataRow.SetFieldValueNull(9);}

		public static string FieldNamePackageUOMFlag
			{get {return "PackageUOMFlag";}}


		public bool ActiveFlag
		{
			get {return (bool)_c1DataRow.GetFieldValueNotNull(10);}
			set {_c1DataRow.SetFieldValue(10, value);}
		}
		public bool IsActiveFlagNull()
		{return _c1DataRow.IsFieldValueNull(10);}
		public void SetActiveFlagNull()
		{_c1DataRow.SetFieldValueNull(10);}

		public static string FieldNameActiveFlag
			{get {return "ActiveFlag";}}




// child relations


		public RecipeIngredientsRow[] GetRecipeIngredientsRows()
		{
			// The relation is found by its name string, which must match the relation name
			// exactly, spaces and hyphen included; the same text is also returned by
			// RelationNameIngredientCookMethods___RecipeIngredients below.
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows
				("IngredientCookMethods - RecipeIngredients");
			// When GetChildRows gives an empty array, rowCount is 0 and the caller gets an empty
			// array, not null.
			int rowCount = childRows.Length;

			RecipeIngredientsRow[] resultRow = new RecipeIngredientsRow[rowCount];
			// Wraps each child in order, so result index i matches childRows index i; with three
			// child rows the loop runs for i = 0, 1 and 2 and returns three fresh wrappers. The
			// internal constructor is used, so no table check runs.
			for (int i = 0; i < rowCount; i++)
				resultRow[i] = new RecipeIngredientsRow(childRows[i]);
            return resultRow;
		}


		/// <summary>
		/// The triple underscore in the property name corresponds to the space-hyphen-space in the
		/// returned text.
		/// </summary>
		public static string RelationNameIngredientCookMethods___RecipeIngredients
			{get {return "IngredientCookMethods - RecipeIngredients";}}








// parent relations


		public IngredientsRow GetIngredientsRow()
		{
			// The string here is the same one IngredientsRow passes to GetChildRows for its
			// IngredientCookMethods children, so the two methods walk one link in opposite
			// directions.
			C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("Ingredients - IngredientCookMethods");
			// A missing parent gives null rather than a wrapper around null, so callers can test
			// the result directly.
			return (aRow != null)? new IngredientsRow(aRow): null;
		}
























	}  //  endof class IngredientCookMethodsRow


// *** Rows() Class for table [Ingredients] ***********************************

	public class IngredientsRow
	{
		/// <summary>
		/// Same single-row reference as the other wrapper classes; IngredientsRow has child
		/// relations only, so navigation from here goes only downward.
		/// </summary>
		private C1.Data.C1DataRow _c1DataRow;

		internal IngredientsRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Same checks as the other Obj methods, but against "Ingredients"; a row that fails that
		/// check yields null here.
		/// </summary>
		public static IngredientsRow Obj(C1.Data.C1DataRow tableRow)
		{
			if (tableRow == null  ||  !tableRow.CheckFullRowsetName(String.Empty, TableName))
				return null;
			return new IngredientsRow(tableRow);
		}


		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}


		public static string TableName
		{
			get {return "Ingredients";}
		}


// columns

		public Int32 IngredientKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsIngredientKeyNull()
		{return _c1DataRow.IsFieldValueNull(0);}
		public void SetIngredientKeyNull()
		{_c1DataRow.SetFieldValueNull(0);}

		public static string FieldNameIngredientKey
			{get {return "IngredientKey";}}


		public bool ActiveFlag
		{
			get {return (bool)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsActiveFlagNull()
		{return _c1DataRow.IsFieldValueNull(1);}
		public void SetActiveFlagNull()
		{_c1DataRow.SetFieldValueNull(1);}

		public static string FieldNameActiveFlag
			{get {return "ActiveFlag";}}


		public Int32 NutrientKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsNutrientKeyNull()
		{return _c1DataRow.IsFieldValueNull(2);}
		public void SetNutrientKeyNull()
		{_c1DataRow.SetFieldValueNull(2);}

		public static string FieldNameNutrientKey
			{get {return "NutrientKey";}}


		public Int32 ConserveMethodKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsConserveMethodKeyNull()
		{return _c1DataRow.IsFieldValueNull(3);}
		public void SetConserveMethodKeyNull()
		{_c1DataRow.SetFieldValueNull(3);}

		public static string FieldNameConserveMethodKey
			{get {return "ConserveMethodKey";}}


		public String Notes
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsNotesNull()
		{return _c1DataRow.IsFieldValueNull(4);}
		public void SetNotesNull()
		{_c1DataRow.SetFieldValueNull(4);}

		public static string FieldNameNotes
			{get {return "Notes";}}


		public Int32 ManufacturerKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsManufacturerKeyNull()
		{return _c1DataRow.IsFieldValueNull(5);}
		public void SetManufacturerKeyNull()
		{_c1DataRow.SetFieldValueNull(5);}

		public static string FieldNameManufacturerKey
			{get {return "ManufacturerKey";}}


		public Int32 FoodItemTypeKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(6);}
			set {_c1DataRow.SetFieldValue(6, value);}
		}
		public bool IsFoodItemTypeKeyNull()
		{return _c1DataRow.IsFieldValueNull(6);}
		public void SetFoodItemTypeKeyNull()
		{_c1DataRow.SetFieldValueNull(6);}

		public static string FieldNameFoodItemTypeKey
			{get {return "FoodItemTypeKey";}}


		public Int32 TempID
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(7);}
			set {_c1DataRow.SetFieldValue(7, value);}
		}
		public bool IsTempIDNull()
		{return _c1DataRow.IsFieldValueNull(7);}
		public void SetTempIDNull()
		{_c1DataRow.SetFieldValueNull(7);}

		public static string FieldNameTempID
			{get {return "TempID";}}


		/// <summary>
		/// IngredientName sits at ordinal 8, after the key and lookup columns, so property order in
		/// this class follows the ordinals, not the alphabet.
		/// </summary>
		public String IngredientName
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(8);}
			set {_c1DataRow.SetFieldValue(8, value);}
		}
		public bool IsIngredientNameNull()
		{return _c1DataRow.IsFieldValueNull(8);}
		public void SetIngredientNameNull()
		{_c1DataRow.SetFieldValueNull(8);}

		public static string FieldNameIngredientName
			{get {return "IngredientName";}}




// child relations


		public FoodImagesRow[] GetFoodImagesRows()
		{
			// The five child-relation methods in this class follow the same steps and differ only
			// in relation name and wrapper type, so adding one means changing both together.
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows
				("Ingredients - FoodImages");
			int rowCount = childRows.Length;

			FoodImagesRow[] resultRow = new FoodImagesRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				resultRow[i] = new FoodImagesRow(childRows[i]);
            return resultRow;
		}


		public static string RelationNameIngredients___FoodImages
			{get {return "Ingredients - FoodImages";}}


		/// <summary>
		/// Uses the same relation name as IngredientCookMethodsRow.GetIngredientsRow, which walks
		/// this link from the child side.
		/// </summary>
		public IngredientCookMethodsRow[] GetIngredientCookMethodsRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows
				("Ingredients - IngredientCookMethods");
			int rowCount = childRows.Length;

			IngredientCookMethodsRow[] resultRow = new IngredientCookMethodsRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				resultRow[i] = new IngredientCookMethodsRow(childRows[i]);
            return resultRow;
		}


		public static string RelationNameIngredients___IngredientCookMethods
			{get {return "Ingredients - IngredientCookMethods";}}


		/// <summary>
		/// Recip_FactValuesRow also has a parent link through "Recipes - Recip_FactValues", so a
		/// fact-value row can be reached from an ingredient and from a recipe.
		/// </summary>
		public Recip_FactValuesRow[] GetRecip_FactValuesRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows
				("Ingredients - Recip_FactValues");
			int rowCount = childRows.Length;

			Recip_FactValuesRow[] resultRow = new Recip_FactValuesRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				resultRow[i] = new Recip_FactValuesRow(childRows[i]);
            return resultRow;
		}


		public static string RelationNameIngredients___Recip_FactValues
			{get {return "Ingredients - Recip_FactValues";}}


		/// <summary>
		/// The array is sized to childRows.Length before filling, so no resizing is needed and
		/// every slot ends up holding a wrapper.
		/// </summary>
		public Recip_Portion_Weight_GramsRow[] GetRecip_Portion_Weight_GramsRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows
				("Ingredients - Recip_Portion_Weight_Grams");
			int rowCount = childRows.Length;

			Recip_Portion_Weight_GramsRow[] resultRow = new Recip_Portion_Weight_GramsRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				resultRow[i] = new Recip_Portion_Weight_GramsRow(childRows[i]);
            return resultRow;
		}


		public static string RelationNameIngredients___Recip_Portion_Weight_Grams
			{get {return "Ingredients - Recip_Portion_Weight_Grams";}}


		/// <summary>
		/// This literal and the one returned by
		/// RelationNameIngredients___Recipe_Blood_020_ComplyDesc are separate strings, so renaming
		/// the relation means editing both.
		/// </summary>
		public Recipe_Blood_020_ComplyDescRow[] GetRecipe_Blood_020_ComplyDescRows()
		{
			C1.Data.C1DataRow[] childRows = _c1DataRow.GetChildRows
				("Ingredients - Recipe_Blood_020_ComplyDesc");
			int rowCount = childRows.Length;

			Recipe_Blood_020_ComplyDescRow[] resultRow = new Recipe_Blood_020_ComplyDescRow[rowCount];
			for (int i = 0; i < rowCount; i++)
				resultRow[i] = new Recipe_Blood_020_ComplyDescRow(childRows[i]);
            return resultRow;
		}


		public static string RelationNameIngredients___Recipe_Blood_020_ComplyDesc
			{get {return "Ingredients - Recipe_Blood_020_ComplyDesc";}}








// parent relations






	}  //  endof class IngredientsRow


// *** Rows() Class for table [FoodImages] ***********************************

	public class FoodImagesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal FoodImagesRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Same Obj pattern; a null tableRow returns null before any call is made on it.
		/// </summary>
		public static FoodImagesRow Obj(C1.Data.C1DataRow tableRow)
		{
			if (tableRow == null  ||  !tableRow.CheckFullRowsetName(String.Empty, TableName))
				return null;
			return new FoodImagesRow(tableRow);
		}


		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}


		public static string TableName
		{
			get {return "FoodImages";}
		}


// columns

		public Int32 FoodImageKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsFoodImageKeyNull()
		{return _c1DataRow.IsFieldValueNull(0);}
		public void SetFoodImageKeyNull()
		{_c1DataRow.SetFieldValueNull(0);}

		public static string FieldNameFoodImageKey
			{get {return "FoodImageKey";}}


		public Int32 IngredientKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsIngredientKeyNull()
		{return _c1DataRow.IsFieldValueNull(1);}
		public void SetIngredientKeyNull()
		{_c1DataRow.SetFieldValueNull(1);}

		public static string FieldNameIngredientKey
			{get {return "IngredientKey";}}


		/// <summary>
		/// Binary image data is typed as a byte array; the cast succeeds only when the stored
		/// object is a Byte[].
		/// </summary>
		public Byte[] FoodImage
		{
			get {return (Byte[])_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsFoodImageNull()
		{return _c1DataRow.IsFieldValueNull(2);}
		public void SetFoodImageNull()
		{_c1DataRow.SetFieldValueNull(2);}

		public static string FieldNameFoodImage
			{get {return "FoodImage";}}


		/// <summary>
		/// Name and notes are separate string columns at ordinals 3 and 4, each with its own
		/// null-test and null-set pair.
		/// </summary>
		public String FoodImageName
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsFoodImageNameNull()
		{return _c1DataRow.IsFieldValueNull(3);}
		public void SetFoodImageNameNull()
		{_c1DataRow.SetFieldValueNull(3);}

		public static string FieldNameFoodImageName
			{get {return "FoodImageName";}}


		public String Notes
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsNotesNull()
		{return _c1DataRow.IsFieldValueNull(4);}
		public void SetNotesNull()
		{_c1DataRow.SetFieldValueNull(4);}

		public static string FieldNameNotes
			{get {return "Notes";}}




// child relations






// parent relations


		public IngredientsRow GetIngredientsRow()
		{
			// Uses the same relation name as IngredientsRow.GetFoodImagesRows, so it walks that
			// link from the child side and yields one parent or null.
			C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("Ingredients - FoodImages");
			return (aRow != null)? new IngredientsRow(aRow): null;
		}








	}  //  endof class FoodImagesRow


// *** Rows() Class for table [Recip_Cost] ***********************************

	public class Recip_CostRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Recip_CostRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Accepts only rows passing the check against "Recip_Cost"; a wrapped cost row reaches its
		/// recipe through GetRecipesRow below.
		/// </summary>
		public static Recip_CostRow Obj(C1.Data.C1DataRow tableRow)
		{
			if (tableRow == null  ||  !tableRow.CheckFullRowsetName(String.Empty, TableName))
				return null;
			return new Recip_CostRow(tableRow);
		}


		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}


		public static string TableName
		{
			get {return "Recip_Cost";}
		}


// columns

		public Int32 RecipeKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsRecipeKeyNull()
		{return _c1DataRow.IsFieldValueNull(0);}
		public void SetRecipeKeyNull()
		{_c1DataRow.SetFieldValueNull(0);}

		public static string FieldNameRecipeKey
			{get {return "RecipeKey";}}


		/// <summary>
		/// The property name uses an underscore where the column name, returned by
		/// FieldNameRecipe_Cost, has a space: "Recipe Cost". Code that looks the field up by name
		/// must use that string, not the property name.
		/// </summary>
		public Double Recipe_Cost
		{
			get {return (Double)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsRecipe_CostNull()
		{return _c1DataRow.IsFieldValueNull(1);}
		public void SetRecipe_CostNull()
		{_c1DataRow.SetFieldValueNull(1);}

		public static string FieldNameRecipe_Cost
			{get {return "Recipe Cost";}}


		public Double Portion_Cost
		{
			get {return (Double)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsPortion_CostNull()
		{return _c1DataRow.IsFieldValueNull(2);}
		public void SetPortion_CostNull()
		{_c1DataRow.SetFieldValueNull(2);}

		/// <summary>
		/// Same space-for-underscore mapping: the Portion_Cost property reads ordinal 2, whose
		/// column name is "Portion Cost".
		/// </summary>
		public static string FieldNamePortion_Cost
			{get {return "Portion Cost";}}




// child relations






// parent relations


		public RecipesRow GetRecipesRow()
		{
			// Returns null when the relation yields no parent row, so a cost row with no linked
			// recipe gives null here.
			C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("Recipes - Recip_Cost");
			return (aRow != null)? new RecipesRow(aRow): null;
		}








	}  //  endof class Recip_CostRow


// *** Rows() Class for table [Recip_Class] ***********************************

	public class Recip_ClassRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Recip_ClassRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Recip_ClassRow has no relation methods; only its two columns, key at ordinal 0 and
		/// description at 1, are reachable through this wrapper.
		/// </summary>
		public static Recip_ClassRow Obj(C1.Data.C1DataRow tableRow)
		{
			if (tableRow == null  ||  !tableRow.CheckFullRowsetName(String.Empty, TableName))
				return null;
			return new Recip_ClassRow(tableRow);
		}


		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}


		public static string TableName
		{
			get {return "Recip_Class";}
		}


// columns

		public Int32 RecipeClassKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsRecipeClassKeyNull()
		{return _c1DataRow.IsFieldValueNull(0);}
		public void SetRecipeClassKeyNull()
		{_c1DataRow.SetFieldValueNull(0);}

		public static string FieldNameRecipeClassKey
			{get {return "RecipeClassKey";}}


		public String RecipeClassDesc
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsRecipeClassDescNull()
		{return _c1DataRow.IsFieldValueNull(1);}
		public void SetRecipeClassDescNull()
		{_c1DataRow.SetFieldValueNull(1);}

		public static string FieldNameRecipeClassDesc
			{get {return "RecipeClassDesc";}}




// child relations






// parent relations







	}  //  endof class Recip_ClassRow


// *** Rows() Class for table [Recip_Categories] ***********************************

	public class Recip_CategoriesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Recip_CategoriesRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Same pattern; the third column, RecipeTypeKey, is an Int32 at ordinal 2 with no
		/// navigation method tied to it.
		/// </summary>
		public static Recip_CategoriesRow Obj(C1.Data.C1DataRow tableRow)
		{
			if (tableRow == null  ||  !tableRow.CheckFullRowsetName(String.Empty, TableName))
				return null;
			return new Recip_CategoriesRow(tableRow);
		}


		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}


		public static string TableName
		{
			get {return "Recip_Categories";}
		}


// columns

		public Int32 RecipeCategoryKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsRecipeCategoryKeyNull()
		{return _c1DataRow.IsFieldValueNull(0);}
		public void SetRecipeCategoryKeyNull()
		{_c1DataRow.SetFieldValueNull(0);}

		public static string FieldNameRecipeCategoryKey
			{get {return "RecipeCategoryKey";}}


		public String RecipeCategoryDesc
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsRecipeCategoryDescNull()
		{return _c1DataRow.IsFieldValueNull(1);}
		public void SetRecipeCategoryDescNull()
		{_c1DataRow.SetFieldValueNull(1);}

		public static string FieldNameRecipeCategoryDesc
			{get {return "RecipeCategoryDesc";}}


		public Int32 RecipeTypeKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsRecipeTypeKeyNull()
		{return _c1DataRow.IsFieldValueNull(2);}
		public void SetRecipeTypeKeyNull()
		{_c1DataRow.SetFieldValueNull(2);}

		public static string FieldNameRecipeTypeKey
			{get {return "RecipeTypeKey";}}




// child relations






// parent relations







	}  //  endof class Recip_CategoriesRow


// *** Rows() Class for table [Recip_Cuisine] ***********************************

	public class Recip_CuisineRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Recip_CuisineRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		/// <summary>
		/// Like Recip_ClassRow, this wrapper exposes columns only and has no child or parent
		/// navigation.
		/// </summary>
		public static Recip_CuisineRow Obj(C1.Data.C1DataRow tableRow)
		{
			if (tableRow == null  ||  !tableRow.CheckFullRowsetName(String.Empty, TableName))
				return null;
			return new Recip_CuisineRow(tableRow);
		}


		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}


		public static string TableName
		{
			get {return "Recip_Cuisine";}
		}


// columns

		public Int32 CountryKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsCountryKeyNull()
		{return _c1DataRow.IsFieldValueNull(0);}
		public void SetCountryKeyNull()
		{_c1DataRow.SetFieldValueNull(0);}

		public static string FieldNameCountryKey
			{get {return "CountryKey";}}


		public String CuisineDesc
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsCuisineDescNull()
		{return _c1DataRow.IsFieldValueNull(1);}
		public void SetCuisineDescNull()
		{_c1DataRow.SetFieldValueNull(1);}

		public static string FieldNameCuisineDesc
			{get {return "CuisineDesc";}}




// child relations






// parent relations







	}  //  endof class Recip_CuisineRow


// *** Rows() Class for table [Recip_FactValues] ***********************************

	public class Recip_FactValuesRow
	{
		private C1.Data.C1DataRow _c1DataRow;

		internal Recip_FactValuesRow(C1.Data.C1DataRow c1Row)
		{
			_c1DataRow = c1Row;
		}

		public static Recip_FactValuesRow Obj(C1.Data.C1DataRow tableRow)
		{
			if (tableRow == null  ||  !tableRow.CheckFullRowsetName(String.Empty, TableName))
				return null;
			return new Recip_FactValuesRow(tableRow);
		}


		public C1.Data.C1DataRow Row
		{
			get {return _c1DataRow;}
		}


		public static string TableName
		{
			get {return "Recip_FactValues";}
		}


// columns

		public Int32 RecipeKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(0);}
			set {_c1DataRow.SetFieldValue(0, value);}
		}
		public bool IsRecipeKeyNull()
		{return _c1DataRow.IsFieldValueNull(0);}
		public void SetRecipeKeyNull()
		{_c1DataRow.SetFieldValueNull(0);}

		public static string FieldNameRecipeKey
			{get {return "RecipeKey";}}


		public Int32 FactKey
		{
			get {return (Int32)_c1DataRow.GetFieldValueNotNull(1);}
			set {_c1DataRow.SetFieldValue(1, value);}
		}
		public bool IsFactKeyNull()
		{return _c1DataRow.IsFieldValueNull(1);}
		public void SetFactKeyNull()
		{_c1DataRow.SetFieldValueNull(1);}

		public static string FieldNameFactKey
			{get {return "FactKey";}}


		public String FactDesc
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(2);}
			set {_c1DataRow.SetFieldValue(2, value);}
		}
		public bool IsFactDescNull()
		{return _c1DataRow.IsFieldValueNull(2);}
		public void SetFactDescNull()
		{_c1DataRow.SetFieldValueNull(2);}

		public static string FieldNameFactDesc
			{get {return "FactDesc";}}


		/// <summary>
		/// SumFactValue at ordinal 3 and SumDailyPercent at 4 both need a boxed Double, unlike the
		/// float columns in IngredientCookMethodsRow, which need a boxed Single.
		/// </summary>
		public Double SumFactValue
		{
			get {return (Double)_c1DataRow.GetFieldValueNotNull(3);}
			set {_c1DataRow.SetFieldValue(3, value);}
		}
		public bool IsSumFactValueNull()
		{return _c1DataRow.IsFieldValueNull(3);}
		public void SetSumFactValueNull()
		{_c1DataRow.SetFieldValueNull(3);}

		public static string FieldNameSumFactValue
			{get {return "SumFactValue";}}


		public Double SumDailyPercent
		{
			get {return (Double)_c1DataRow.GetFieldValueNotNull(4);}
			set {_c1DataRow.SetFieldValue(4, value);}
		}
		public bool IsSumDailyPercentNull()
		{return _c1DataRow.IsFieldValueNull(4);}
		public void SetSumDailyPercentNull()
		{_c1DataRow.SetFieldValueNull(4);}

		public static string FieldNameSumDailyPercent
			{get {return "SumDailyPercent";}}


		/// <summary>
		/// FactUOMDesc is the last column, so this table spans ordinals 0 through 5.
		/// </summary>
		public String FactUOMDesc
		{
			get {return (String)_c1DataRow.GetFieldValueNotNull(5);}
			set {_c1DataRow.SetFieldValue(5, value);}
		}
		public bool IsFactUOMDescNull()
		{return _c1DataRow.IsFieldValueNull(5);}
		public void SetFactUOMDescNull()
		{_c1DataRow.SetFieldValueNull(5);}

		public static string FieldNameFactUOMDesc
			{get {return "FactUOMDesc";}}




// child relations






// parent relations


		public IngredientsRow GetIngredientsRow()
		{
			// One of two parent links; each lookup runs on its own, so a row may have an
			// ingredient parent, a recipe parent, both or neither, and each method returns null
			// when its parent is missing.
			C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("Ingredients - Recip_FactValues");
			return (aRow != null)? new IngredientsRow(aRow): null;
		}



		/// <summary>
		/// The relation name here begins with "Recipes" and the ingredient link with "Ingredients",
		/// so the two methods never share a lookup, and each string must match its relation
		/// exactly.
		/// </summary>
		public RecipesRow GetRecipesRow()
		{
			C1.Data.C1DataRow aRow = _c1DataRow.GetParentRow("Recipes - Recip_FactValues");
			return (aRow != null)? new RecipesRow(aRow): null;
		}






	}  //  endof class Recip_FactValuesRow

}  // end of root namespace
