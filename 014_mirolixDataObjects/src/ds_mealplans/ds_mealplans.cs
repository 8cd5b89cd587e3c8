using System;
using C1.Data;
using mirolix.DataObjects.ds_mealplans;
#region Data Object Class Code

namespace mirolix.DataObjects.ds_mealplans {
///<summary>
/// This class is a convenient wrapper for a row in the MealPlanRecipes view.
///</summary>
public class MealPlanRecipesRow {
	/// <summary>
	/// Holds a reference to the row rather than a copy of its values. All reads and writes pass
	/// through to it, and the reference is never reassigned after construction.
	/// </summary>
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// This constructor performs no rowset check, unlike Obj. Code in the assembly that calls it
	/// directly must pass a row from the MealPlanRecipes view, or every ordinal-based property
	/// misreads.
	/// </summary>
	internal MealPlanRecipesRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static MealPlanRecipesRow Obj(C1.Data.C1DataRow row)
	{
		// The rowset name must match both the dataset "ds_mealplans" and the view
		// "MealPlanRecipes". A row from any other view yields null here instead of a wrapper whose
		// ordinals point at the wrong columns.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","MealPlanRecipes")) ? null : new MealPlanRecipesRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "MealPlanRecipes"; }
	}

	#region Members for field 0 (MealPlanRecipeKey)
	///<summary>
	/// This read/write property accesses field 'MealPlanRecipeKey' of the view.
	///</summary>
	public int MealPlanRecipeKey
	{
		// Every getter in these wrappers reads by column ordinal, here 0, not by name. If columns
		// in the view are reordered or inserted, each property silently reads a different field,
		// so the ordinals must track the view's column order. The unboxing cast to int also
		// requires the stored value to be a boxed int exactly. A boxed long or short throws
		// InvalidCastException rather than converting.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		// Setters write straight into the wrapped C1DataRow, so the change is visible through
		// every other wrapper or view over the same row.
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealPlanRecipeKey' is null.
	///</summary>
	public bool IsMealPlanRecipeKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'MealPlanRecipeKey' to null.
	///</summary>
	public void SetMealPlanRecipeKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealPlanRecipeKey { get { return "MealPlanRecipeKey"; } }

	#endregion

	#region Members for field 1 (ActiveFlag)
	///<summary>
	/// This read/write property accesses field 'ActiveFlag' of the view.
	///</summary>
	public bool ActiveFlag
	{
		// The stored value must be a boxed bool. A boxed integer flag such as 1 throws on this
		// cast rather than being read as true.
		get	{ return (bool)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'ActiveFlag' is null.
	///</summary>
	public bool IsActiveFlagNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'ActiveFlag' to null.
	///</summary>
	public void SetActiveFlagNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameActiveFlag { get { return "ActiveFlag"; } }

	#endregion

	#region Members for field 2 (MealPlanTimingKey)
	///<summary>
	/// This read/write property accesses field 'MealPlanTimingKey' of the view.
	///</summary>
	public int MealPlanTimingKey
	{
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(2); }
		set	{ _c1DataRow.SetFieldValue(2, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealPlanTimingKey' is null.
	///</summary>
	public bool IsMealPlanTimingKeyNull()
	{ return _c1DataRow.IsFieldValueNull(2); }
	///<summary>
	/// This method sets the field 'MealPlanTimingKey' to null.
	///</summary>
	public void SetMealPlanTimingKeyNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealPlanTimingKey { get { return "MealPlanTimingKey"; } }

	#endregion

	#region Members for field 3 (RecipeKey)
	///<summary>
	/// This read/write property accesses field 'RecipeKey' of the view.
	///</summary>
	public int RecipeKey
	{
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(3); }
		set	{ _c1DataRow.SetFieldValue(3, value); }
	}
	///<summary>
	/// This method checks whether the field 'RecipeKey' is null.
	///</summary>
	public bool IsRecipeKeyNull()
	{ return _c1DataRow.IsFieldValueNull(3); }
	///<summary>
	/// This method sets the field 'RecipeKey' to null.
	///</summary>
	public void SetRecipeKeyNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameRecipeKey { get { return "RecipeKey"; } }

	#endregion

	#region Members for field 4 (Notes)
	///<summary>
	/// This read/write property accesses field 'Notes' of the view.
	///</summary>
	public string Notes
	{
		// A string cast on a non-string stored value throws InvalidCastException. Unlike the
		// value-type properties, this cast would also accept a null reference.
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(4); }
		set	{ _c1DataRow.SetFieldValue(4, value); }
	}
	///<summary>
	/// This method checks whether the field 'Notes' is null.
	///</summary>
	public bool IsNotesNull()
	{ return _c1DataRow.IsFieldValueNull(4); }
	///<summary>
	/// This method sets the field 'Notes' to null.
	///</summary>
	public void SetNotesNull()
		{ _c1DataRow.SetFieldValueNull(4); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameNotes { get { return "Notes"; } }

	#endregion

	#region Members for field 5 (Servings)
	///<summary>
	/// This read/write property accesses field 'Servings' of the view.
	///</summary>
	public float Servings
	{
		// The unboxing cast only succeeds if the stored object is exactly a boxed float. If the
		// row holds a boxed double, such as 2.0d, the cast throws InvalidCastException instead of
		// converting. A widened column type would need this property's type changed to match.
		get	{ return (float)_c1DataRow.GetFieldValueNotNull(5); }
		set	{ _c1DataRow.SetFieldValue(5, value); }
	}
	///<summary>
	/// This method checks whether the field 'Servings' is null.
	///</summary>
	public bool IsServingsNull()
	{ return _c1DataRow.IsFieldValueNull(5); }
	///<summary>
	/// This method sets the field 'Servings' to null.
	///</summary>
	public void SetServingsNull()
		{ _c1DataRow.SetFieldValueNull(5); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameServings { get { return "Servings"; } }

	#endregion

#region Relations

	///<summary>
	/// This method navigates to the parent row in the relation 'MealPlanTiming - MealPlanRecipes'. 
	/// If no row is found, it returns null.
	///</summary>
	public MealPlanTimingRow GetMealPlanTimingRow () {
	// The relation name must match the schema's relation string character for character, including
	// the spaces around the dash. Here it links a recipe to its timing row via MealPlanTimingKey.
	C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow ("MealPlanTiming - MealPlanRecipes");
	// The parent is wrapped through the internal constructor, not Obj, so no rowset-name check is
	// made. A fresh wrapper is made on each call, so two calls return distinct objects, and
	// reference equality between them is false.
	return (parentRow == null ? null : new MealPlanTimingRow(parentRow));
	}
#endregion
}

///<summary>
/// This class is a convenient wrapper for a row in the Meal_recipes view.
///</summary>
public class Meal_recipesRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made here; callers inside the assembly must supply a Meal_recipes row.
	/// </summary>
	internal Meal_recipesRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static Meal_recipesRow Obj(C1.Data.C1DataRow row)
	{
		// Accepts only rows whose full rowset name is "ds_mealplans"/"Meal_recipes". Null or
		// foreign rows give null rather than a wrapper.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","Meal_recipes")) ? null : new Meal_recipesRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "Meal_recipes"; }
	}

	#region Members for field 0 (RecipeKey)
	///<summary>
	/// This read/write property accesses field 'RecipeKey' of the view.
	///</summary>
	public int RecipeKey
	{
		// Ordinal 0 in Meal_recipes. The ordinals are specific to this view and do not line up
		// with the RecipeKey at ordinal 3 in MealPlanRecipes.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'RecipeKey' is null.
	///</summary>
	public bool IsRecipeKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'RecipeKey' to null.
	///</summary>
	public void SetRecipeKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameRecipeKey { get { return "RecipeKey"; } }

	#endregion

	#region Members for field 1 (RecipeName)
	///<summary>
	/// This read/write property accesses field 'RecipeName' of the view.
	///</summary>
	public string RecipeName
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'RecipeName' is null.
	///</summary>
	public bool IsRecipeNameNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'RecipeName' to null.
	///</summary>
	public void SetRecipeNameNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameRecipeName { get { return "RecipeName"; } }

	#endregion

	#region Members for field 2 (RecipeCategoryDesc)
	///<summary>
	/// This read/write property accesses field 'RecipeCategoryDesc' of the view.
	///</summary>
	public string RecipeCategoryDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(2); }
		set	{ _c1DataRow.SetFieldValue(2, value); }
	}
	///<summary>
	/// This method checks whether the field 'RecipeCategoryDesc' is null.
	///</summary>
	public bool IsRecipeCategoryDescNull()
	{ return _c1DataRow.IsFieldValueNull(2); }
	///<summary>
	/// This method sets the field 'RecipeCategoryDesc' to null.
	///</summary>
	public void SetRecipeCategoryDescNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameRecipeCategoryDesc { get { return "RecipeCategoryDesc"; } }

	#endregion

	#region Members for field 3 (RecipeTypeDesc)
	///<summary>
	/// This read/write property accesses field 'RecipeTypeDesc' of the view.
	///</summary>
	public string RecipeTypeDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(3); }
		set	{ _c1DataRow.SetFieldValue(3, value); }
	}
	///<summary>
	/// This method checks whether the field 'RecipeTypeDesc' is null.
	///</summary>
	public bool IsRecipeTypeDescNull()
	{ return _c1DataRow.IsFieldValueNull(3); }
	///<summary>
	/// This method sets the field 'RecipeTypeDesc' to null.
	///</summary>
	public void SetRecipeTypeDescNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameRecipeTypeDesc { get { return "RecipeTypeDesc"; } }

	#endregion

	#region Members for field 4 (RecipeClassDesc)
	///<summary>
	/// This read/write property accesses field 'RecipeClassDesc' of the view.
	///</summary>
	public string RecipeClassDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(4); }
		set	{ _c1DataRow.SetFieldValue(4, value); }
	}
	///<summary>
	/// This method checks whether the field 'RecipeClassDesc' is null.
	///</summary>
	public bool IsRecipeClassDescNull()
	{ return _c1DataRow.IsFieldValueNull(4); }
	///<summary>
	/// This method sets the field 'RecipeClassDesc' to null.
	///</summary>
	public void SetRecipeClassDescNull()
		{ _c1DataRow.SetFieldValueNull(4); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameRecipeClassDesc { get { return "RecipeClassDesc"; } }

	#endregion

	#region Members for field 5 (MealTypeDesc)
	///<summary>
	/// This read/write property accesses field 'MealTypeDesc' of the view.
	///</summary>
	public string MealTypeDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(5); }
		set	{ _c1DataRow.SetFieldValue(5, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealTypeDesc' is null.
	///</summary>
	public bool IsMealTypeDescNull()
	{ return _c1DataRow.IsFieldValueNull(5); }
	///<summary>
	/// This method sets the field 'MealTypeDesc' to null.
	///</summary>
	public void SetMealTypeDescNull()
		{ _c1DataRow.SetFieldValueNull(5); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealTypeDesc { get { return "MealTypeDesc"; } }

	#endregion

	#region Members for field 6 (Recipe)
	///<summary>
	/// This read/write property accesses field 'Recipe' of the view.
	///</summary>
	public string Recipe
	{
		// Ordinal 6 is the last column this wrapper maps. A column added to the view after it is
		// reachable only through Row.
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(6); }
		set	{ _c1DataRow.SetFieldValue(6, value); }
	}
	///<summary>
	/// This method checks whether the field 'Recipe' is null.
	///</summary>
	public bool IsRecipeNull()
	{ return _c1DataRow.IsFieldValueNull(6); }
	///<summary>
	/// This method sets the field 'Recipe' to null.
	///</summary>
	public void SetRecipeNull()
		{ _c1DataRow.SetFieldValueNull(6); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameRecipe { get { return "Recipe"; } }

	#endregion

}

///<summary>
/// This class is a convenient wrapper for a row in the Meal_timing view.
///</summary>
public class Meal_timingRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made here, unlike Obj.
	/// </summary>
	internal Meal_timingRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static Meal_timingRow Obj(C1.Data.C1DataRow row)
	{
		// Only rows of "ds_mealplans"/"Meal_timing" are wrapped; any other row, or null, returns
		// null.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","Meal_timing")) ? null : new Meal_timingRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "Meal_timing"; }
	}

	#region Members for field 0 (MealTimingKey)
	///<summary>
	/// This read/write property accesses field 'MealTimingKey' of the view.
	///</summary>
	public int MealTimingKey
	{
		// Must be a boxed int exactly for the unboxing cast to succeed.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealTimingKey' is null.
	///</summary>
	public bool IsMealTimingKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'MealTimingKey' to null.
	///</summary>
	public void SetMealTimingKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealTimingKey { get { return "MealTimingKey"; } }

	#endregion

	#region Members for field 1 (TimingDesc)
	///<summary>
	/// This read/write property accesses field 'TimingDesc' of the view.
	///</summary>
	public string TimingDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'TimingDesc' is null.
	///</summary>
	public bool IsTimingDescNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'TimingDesc' to null.
	///</summary>
	public void SetTimingDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameTimingDesc { get { return "TimingDesc"; } }

	#endregion

}

///<summary>
/// This class is a convenient wrapper for a row in the Mealplan_day_factvalues view.
///</summary>
public class Mealplan_day_factvaluesRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made; the caller is responsible for passing a Mealplan_day_factvalues
	/// row.
	/// </summary>
	internal Mealplan_day_factvaluesRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static Mealplan_day_factvaluesRow Obj(C1.Data.C1DataRow row)
	{
		// Only rows of "ds_mealplans"/"Mealplan_day_factvalues" are wrapped; otherwise null is
		// returned.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","Mealplan_day_factvalues")) ? null : new Mealplan_day_factvaluesRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "Mealplan_day_factvalues"; }
	}

	#region Members for field 0 (MealPlanDayKey)
	///<summary>
	/// This read/write property accesses field 'MealPlanDayKey' of the view.
	///</summary>
	public int MealPlanDayKey
	{
		// This key is also the link used by the MealPlanDays parent relation below. Changing it
		// through the setter can change which parent GetMealPlanDaysRow finds.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealPlanDayKey' is null.
	///</summary>
	public bool IsMealPlanDayKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'MealPlanDayKey' to null.
	///</summary>
	public void SetMealPlanDayKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealPlanDayKey { get { return "MealPlanDayKey"; } }

	#endregion

	#region Members for field 1 (DayNumber)
	///<summary>
	/// This read/write property accesses field 'DayNumber' of the view.
	///</summary>
	public int DayNumber
	{
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'DayNumber' is null.
	///</summary>
	public bool IsDayNumberNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'DayNumber' to null.
	///</summary>
	public void SetDayNumberNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameDayNumber { get { return "DayNumber"; } }

	#endregion

	#region Members for field 2 (FactUOMDesc)
	///<summary>
	/// This read/write property accesses field 'FactUOMDesc' of the view.
	///</summary>
	public string FactUOMDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(2); }
		set	{ _c1DataRow.SetFieldValue(2, value); }
	}
	///<summary>
	/// This method checks whether the field 'FactUOMDesc' is null.
	///</summary>
	public bool IsFactUOMDescNull()
	{ return _c1DataRow.IsFieldValueNull(2); }
	///<summary>
	/// This method sets the field 'FactUOMDesc' to null.
	///</summary>
	public void SetFactUOMDescNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameFactUOMDesc { get { return "FactUOMDesc"; } }

	#endregion

	#region Members for field 3 (Day_SumFactValue)
	///<summary>
	/// This read/write property accesses field 'Day_SumFactValue' of the view.
	///</summary>
	public double Day_SumFactValue
	{
		// The stored value must be a boxed double. A boxed decimal or float from the view throws
		// InvalidCastException on this cast.
		get	{ return (double)_c1DataRow.GetFieldValueNotNull(3); }
		set	{ _c1DataRow.SetFieldValue(3, value); }
	}
	///<summary>
	/// This method checks whether the field 'Day_SumFactValue' is null.
	///</summary>
	public bool IsDay_SumFactValueNull()
	{ return _c1DataRow.IsFieldValueNull(3); }
	///<summary>
	/// This method sets the field 'Day_SumFactValue' to null.
	///</summary>
	public void SetDay_SumFactValueNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameDay_SumFactValue { get { return "Day_SumFactValue"; } }

	#endregion

	#region Members for field 4 (Day_SumDailyPercent)
	///<summary>
	/// This read/write property accesses field 'Day_SumDailyPercent' of the view.
	///</summary>
	public double Day_SumDailyPercent
	{
		// Read as double under the same exact-type rule as Day_SumFactValue. Check
		// IsDay_SumDailyPercentNull first when the view may leave the total empty.
		get	{ return (double)_c1DataRow.GetFieldValueNotNull(4); }
		set	{ _c1DataRow.SetFieldValue(4, value); }
	}
	///<summary>
	/// This method checks whether the field 'Day_SumDailyPercent' is null.
	///</summary>
	public bool IsDay_SumDailyPercentNull()
	{ return _c1DataRow.IsFieldValueNull(4); }
	///<summary>
	/// This method sets the field 'Day_SumDailyPercent' to null.
	///</summary>
	public void SetDay_SumDailyPercentNull()
		{ _c1DataRow.SetFieldValueNull(4); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameDay_SumDailyPercent { get { return "Day_SumDailyPercent"; } }

	#endregion

#region Relations

	///<summary>
	/// This method navigates to the parent row in the relation 'MealPlanDays - Mealplan_day_factvalues'. 
	/// If no row is found, it returns null.
	///</summary>
	public MealPlanDaysRow GetMealPlanDaysRow () {
	// The relation string must match the schema exactly. It returns null when no MealPlanDays row
	// is linked.
	C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow ("MealPlanDays - Mealplan_day_factvalues");
	// The parent is wrapped without an Obj check, and a new wrapper is created on every call.
	return (parentRow == null ? null : new MealPlanDaysRow(parentRow));
	}
#endregion
}

///<summary>
/// This class is a convenient wrapper for a row in the MealPlan_Timing_Info view.
///</summary>
public class MealPlan_Timing_InfoRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made here, unlike Obj.
	/// </summary>
	internal MealPlan_Timing_InfoRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static MealPlan_Timing_InfoRow Obj(C1.Data.C1DataRow row)
	{
		// Only rows of "ds_mealplans"/"MealPlan_Timing_Info" are wrapped; any other row, or null,
		// returns null.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","MealPlan_Timing_Info")) ? null : new MealPlan_Timing_InfoRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "MealPlan_Timing_Info"; }
	}

	#region Members for field 0 (MealPlanTimingKey)
	///<summary>
	/// This read/write property accesses field 'MealPlanTimingKey' of the view.
	///</summary>
	public int MealPlanTimingKey
	{
		// Ordinal 0 here holds MealPlanTimingKey. MealPlanRecipes keeps the same key at ordinal 2,
		// so ordinals are not interchangeable between wrappers.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealPlanTimingKey' is null.
	///</summary>
	public bool IsMealPlanTimingKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'MealPlanTimingKey' to null.
	///</summary>
	public void SetMealPlanTimingKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealPlanTimingKey { get { return "MealPlanTimingKey"; } }

	#endregion

	#region Members for field 1 (TimingDesc)
	///<summary>
	/// This read/write property accesses field 'TimingDesc' of the view.
	///</summary>
	public string TimingDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'TimingDesc' is null.
	///</summary>
	public bool IsTimingDescNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'TimingDesc' to null.
	///</summary>
	public void SetTimingDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameTimingDesc { get { return "TimingDesc"; } }

	#endregion

#region Relations

	///<summary>
	/// This method navigates to the parent row in the relation 'MealPlanTiming - MealPlan_Timing_Info'. 
	/// If no row is found, it returns null.
	///</summary>
	public MealPlanTimingRow GetMealPlanTimingRow () {
	// This relation reaches the same MealPlanTiming parent type as MealPlanRecipesRow does, but
	// under its own relation name. Each name must stay in step with the schema separately.
	C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow ("MealPlanTiming - MealPlan_Timing_Info");
	// A new wrapper is created on each call, with no rowset check.
	return (parentRow == null ? null : new MealPlanTimingRow(parentRow));
	}
#endregion
}

///<summary>
/// This class is a convenient wrapper for a row in the MealPlan_Blood_020_ComplyDesc view.
///</summary>
public class MealPlan_Blood_020_ComplyDescRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made; the caller must pass a row of this view.
	/// </summary>
	internal MealPlan_Blood_020_ComplyDescRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static MealPlan_Blood_020_ComplyDescRow Obj(C1.Data.C1DataRow row)
	{
		// Only rows of "ds_mealplans"/"MealPlan_Blood_020_ComplyDesc" are wrapped. The digits are
		// part of the view name and must be kept as written.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","MealPlan_Blood_020_ComplyDesc")) ? null : new MealPlan_Blood_020_ComplyDescRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "MealPlan_Blood_020_ComplyDesc"; }
	}

	#region Members for field 0 (MealPlanDayKey)
	///<summary>
	/// This read/write property accesses field 'MealPlanDayKey' of the view.
	///</summary>
	public int MealPlanDayKey
	{
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealPlanDayKey' is null.
	///</summary>
	public bool IsMealPlanDayKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'MealPlanDayKey' to null.
	///</summary>
	public void SetMealPlanDayKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealPlanDayKey { get { return "MealPlanDayKey"; } }

	#endregion

	#region Members for field 1 (ComplianceKey)
	///<summary>
	/// This read/write property accesses field 'ComplianceKey' of the view.
	///</summary>
	public int ComplianceKey
	{
		// Must be stored as a boxed int. Read it only after IsComplianceKeyNull returns false if
		// the view can leave it empty.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'ComplianceKey' is null.
	///</summary>
	public bool IsComplianceKeyNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'ComplianceKey' to null.
	///</summary>
	public void SetComplianceKeyNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameComplianceKey { get { return "ComplianceKey"; } }

	#endregion

	#region Members for field 2 (BloodTypeKey)
	///<summary>
	/// This read/write property accesses field 'BloodTypeKey' of the view.
	///</summary>
	public int BloodTypeKey
	{
		// The same exact-type rule applies as for ComplianceKey.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(2); }
		set	{ _c1DataRow.SetFieldValue(2, value); }
	}
	///<summary>
	/// This method checks whether the field 'BloodTypeKey' is null.
	///</summary>
	public bool IsBloodTypeKeyNull()
	{ return _c1DataRow.IsFieldValueNull(2); }
	///<summary>
	/// This method sets the field 'BloodTypeKey' to null.
	///</summary>
	public void SetBloodTypeKeyNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameBloodTypeKey { get { return "BloodTypeKey"; } }

	#endregion

	#region Members for field 3 (BloodTypeDesc)
	///<summary>
	/// This read/write property accesses field 'BloodTypeDesc' of the view.
	///</summary>
	public string BloodTypeDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(3); }
		set	{ _c1DataRow.SetFieldValue(3, value); }
	}
	///<summary>
	/// This method checks whether the field 'BloodTypeDesc' is null.
	///</summary>
	public bool IsBloodTypeDescNull()
	{ return _c1DataRow.IsFieldValueNull(3); }
	///<summary>
	/// This method sets the field 'BloodTypeDesc' to null.
	///</summary>
	public void SetBloodTypeDescNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameBloodTypeDesc { get { return "BloodTypeDesc"; } }

	#endregion

	#region Members for field 4 (ComplianceDesc)
	///<summary>
	/// This read/write property accesses field 'ComplianceDesc' of the view.
	///</summary>
	public string ComplianceDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(4); }
		set	{ _c1DataRow.SetFieldValue(4, value); }
	}
	///<summary>
	/// This method checks whether the field 'ComplianceDesc' is null.
	///</summary>
	public bool IsComplianceDescNull()
	{ return _c1DataRow.IsFieldValueNull(4); }
	///<summary>
	/// This method sets the field 'ComplianceDesc' to null.
	///</summary>
	public void SetComplianceDescNull()
		{ _c1DataRow.SetFieldValueNull(4); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameComplianceDesc { get { return "ComplianceDesc"; } }

	#endregion

#region Relations

	///<summary>
	/// This method navigates to the parent row in the relation 'MealPlanDays - MealPlan_Blood_020_ComplyDesc'. 
	/// If no row is found, it returns null.
	///</summary>
	public MealPlanDaysRow GetMealPlanDaysRow () {
	// The relation name must match the schema exactly, including the "_020_" part. It returns null
	// when no MealPlanDays row is linked.
	C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow ("MealPlanDays - MealPlan_Blood_020_ComplyDesc");
	// The parent is wrapped without a rowset check, in a fresh instance per call.
	return (parentRow == null ? null : new MealPlanDaysRow(parentRow));
	}
#endregion
}

///<summary>
/// This class is a convenient wrapper for a row in the MealPlan_WeekDays view.
///</summary>
public class MealPlan_WeekDaysRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made here, unlike Obj.
	/// </summary>
	internal MealPlan_WeekDaysRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static MealPlan_WeekDaysRow Obj(C1.Data.C1DataRow row)
	{
		// Only rows of "ds_mealplans"/"MealPlan_WeekDays" are wrapped; otherwise null is returned.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","MealPlan_WeekDays")) ? null : new MealPlan_WeekDaysRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "MealPlan_WeekDays"; }
	}

	#region Members for field 0 (WeekDayKey)
	///<summary>
	/// This read/write property accesses field 'WeekDayKey' of the view.
	///</summary>
	public int WeekDayKey
	{
		// Must be a boxed int exactly for the cast to succeed.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekDayKey' is null.
	///</summary>
	public bool IsWeekDayKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'WeekDayKey' to null.
	///</summary>
	public void SetWeekDayKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekDayKey { get { return "WeekDayKey"; } }

	#endregion

	#region Members for field 1 (WeekDayDesc)
	///<summary>
	/// This read/write property accesses field 'WeekDayDesc' of the view.
	///</summary>
	public string WeekDayDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekDayDesc' is null.
	///</summary>
	public bool IsWeekDayDescNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'WeekDayDesc' to null.
	///</summary>
	public void SetWeekDayDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }

	#endregion

}

///<summary>
/// This class is a convenient wrapper for a row in the MealPlan_Pattern view.
///</summary>
public class MealPlan_PatternRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made; callers must pass a MealPlan_Pattern row.
	/// </summary>
	internal MealPlan_PatternRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static MealPlan_PatternRow Obj(C1.Data.C1DataRow row)
	{
		// Only rows of "ds_mealplans"/"MealPlan_Pattern" are wrapped; otherwise null is returned.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","MealPlan_Pattern")) ? null : new MealPlan_PatternRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "MealPlan_Pattern"; }
	}

	#region Members for field 0 (WeekPatternKey)
	///<summary>
	/// This read/write property accesses field 'WeekPatternKey' of the view.
	///</summary>
	public int WeekPatternKey
	{
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekPatternKey' is null.
	///</summary>
	public bool IsWeekPatternKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'WeekPatternKey' to null.
	///</summary>
	public void SetWeekPatternKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekPatternKey { get { return "WeekPatternKey"; } }

	#endregion

	#region Members for field 1 (MealPlanKey)
	///<summary>
	/// This read/write property accesses field 'MealPlanKey' of the view.
	///</summary>
	public int MealPlanKey
	{
		// This key links the row to its MealPlans parent through the relation used in
		// GetMealPlansRow. Changing it can redirect that navigation.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealPlanKey' is null.
	///</summary>
	public bool IsMealPlanKeyNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'MealPlanKey' to null.
	///</summary>
	public void SetMealPlanKeyNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealPlanKey { get { return "MealPlanKey"; } }

	#endregion

	#region Members for field 2 (WeekFrequencyKey)
	///<summary>
	/// This read/write property accesses field 'WeekFrequencyKey' of the view.
	///</summary>
	public int WeekFrequencyKey
	{
		// Unboxed as int; holds the same kind of key that MealPlan_WeekFrequency exposes at
		// ordinal 0.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(2); }
		set	{ _c1DataRow.SetFieldValue(2, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekFrequencyKey' is null.
	///</summary>
	public bool IsWeekFrequencyKeyNull()
	{ return _c1DataRow.IsFieldValueNull(2); }
	///<summary>
	/// This method sets the field 'WeekFrequencyKey' to null.
	///</summary>
	public void SetWeekFrequencyKeyNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }

	#endregion

	#region Members for field 3 (WeekFrequencyDesc)
	///<summary>
	/// This read/write property accesses field 'WeekFrequencyDesc' of the view.
	///</summary>
	public string WeekFrequencyDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(3); }
		set	{ _c1DataRow.SetFieldValue(3, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekFrequencyDesc' is null.
	///</summary>
	public bool IsWeekFrequencyDescNull()
	{ return _c1DataRow.IsFieldValueNull(3); }
	///<summary>
	/// This method sets the field 'WeekFrequencyDesc' to null.
	///</summary>
	public void SetWeekFrequencyDescNull()
		{ _c1DataRow.SetFieldValueNull(3); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }

	#endregion

	#region Members for field 4 (WeekDayDesc)
	///<summary>
	/// This read/write property accesses field 'WeekDayDesc' of the view.
	///</summary>
	public string WeekDayDesc
	{
		// Same column name as MealPlan_WeekDays.WeekDayDesc, but at ordinal 4 here instead of 1.
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(4); }
		set	{ _c1DataRow.SetFieldValue(4, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekDayDesc' is null.
	///</summary>
	public bool IsWeekDayDescNull()
	{ return _c1DataRow.IsFieldValueNull(4); }
	///<summary>
	/// This method sets the field 'WeekDayDesc' to null.
	///</summary>
	public void SetWeekDayDescNull()
		{ _c1DataRow.SetFieldValueNull(4); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekDayDesc { get { return "WeekDayDesc"; } }

	#endregion

	#region Members for field 5 (WeekDesc)
	///<summary>
	/// This read/write property accesses field 'WeekDesc' of the view.
	///</summary>
	public string WeekDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(5); }
		set	{ _c1DataRow.SetFieldValue(5, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekDesc' is null.
	///</summary>
	public bool IsWeekDescNull()
	{ return _c1DataRow.IsFieldValueNull(5); }
	///<summary>
	/// This method sets the field 'WeekDesc' to null.
	///</summary>
	public void SetWeekDescNull()
		{ _c1DataRow.SetFieldValueNull(5); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekDesc { get { return "WeekDesc"; } }

	#endregion

	#region Members for field 6 (Pattern Desc)
	///<summary>
	/// This read/write property accesses field 'Pattern Desc' of the view.
	///</summary>
	public string Pattern_Desc
	{
		// The view column is named "Pattern Desc", with a space. Name-based lookups must use
		// FieldNamePattern_Desc and not the property name, because the property name cannot
		// contain a space.
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(6); }
		set	{ _c1DataRow.SetFieldValue(6, value); }
	}
	///<summary>
	/// This method checks whether the field 'Pattern Desc' is null.
	///</summary>
	public bool IsPattern_DescNull()
	{ return _c1DataRow.IsFieldValueNull(6); }
	///<summary>
	/// This method sets the field 'Pattern Desc' to null.
	///</summary>
	public void SetPattern_DescNull()
		{ _c1DataRow.SetFieldValueNull(6); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNamePattern_Desc { get { return "Pattern Desc"; } }

	#endregion

#region Relations

	///<summary>
	/// This method navigates to the parent row in the relation 'MealPlans - MealPlan_Pattern'. 
	/// If no row is found, it returns null.
	///</summary>
	public MealPlansRow GetMealPlansRow () {
	// The relation name must match the schema exactly. It returns null when no MealPlans row is
	// linked.
	C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow ("MealPlans - MealPlan_Pattern");
	// The parent is wrapped without a rowset check, and each call creates a new instance.
	return (parentRow == null ? null : new MealPlansRow(parentRow));
	}
#endregion
}

///<summary>
/// This class is a convenient wrapper for a row in the MealPlan_WeekFrequency view.
///</summary>
public class MealPlan_WeekFrequencyRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made here, unlike Obj.
	/// </summary>
	internal MealPlan_WeekFrequencyRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static MealPlan_WeekFrequencyRow Obj(C1.Data.C1DataRow row)
	{
		// Only rows of "ds_mealplans"/"MealPlan_WeekFrequency" are wrapped; otherwise null is
		// returned.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","MealPlan_WeekFrequency")) ? null : new MealPlan_WeekFrequencyRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "MealPlan_WeekFrequency"; }
	}

	#region Members for field 0 (WeekFrequencyKey)
	///<summary>
	/// This read/write property accesses field 'WeekFrequencyKey' of the view.
	///</summary>
	public int WeekFrequencyKey
	{
		// Must be a boxed int exactly for the cast to succeed.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekFrequencyKey' is null.
	///</summary>
	public bool IsWeekFrequencyKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'WeekFrequencyKey' to null.
	///</summary>
	public void SetWeekFrequencyKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekFrequencyKey { get { return "WeekFrequencyKey"; } }

	#endregion

	#region Members for field 1 (WeekFrequencyDesc)
	///<summary>
	/// This read/write property accesses field 'WeekFrequencyDesc' of the view.
	///</summary>
	public string WeekFrequencyDesc
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'WeekFrequencyDesc' is null.
	///</summary>
	public bool IsWeekFrequencyDescNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'WeekFrequencyDesc' to null.
	///</summary>
	public void SetWeekFrequencyDescNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameWeekFrequencyDesc { get { return "WeekFrequencyDesc"; } }

	#endregion

}

///<summary>
/// This class is a convenient wrapper for a row in the MealPlan_PlanCost view.
///</summary>
public class MealPlan_PlanCostRow {
	private C1.Data.C1DataRow _c1DataRow;

	/// <summary>
	/// No rowset check is made; callers must pass a MealPlan_PlanCost row.
	/// </summary>
	internal MealPlan_PlanCostRow(C1.Data.C1DataRow row) {
		this._c1DataRow = row;
	}

	///<summary>
	/// Creates an instance from another C1DataRow.
	/// If source is null or is in the wrong C1DataView property, returns null.
	///</summary>
	public static MealPlan_PlanCostRow Obj(C1.Data.C1DataRow row)
	{
		// Only rows of "ds_mealplans"/"MealPlan_PlanCost" are wrapped; otherwise null is returned.
		return (row == null || !row.CheckFullRowsetName("ds_mealplans","MealPlan_PlanCost")) ? null : new MealPlan_PlanCostRow(row);
	}

	///<summary>
	/// Gets C1DataRow property for this instance.
	///</summary>
	public C1.Data.C1DataRow Row
	{
		get	{ return _c1DataRow; }
	}

	///<summary>
	/// Gets view name as shown in DataEngine.
	///</summary>
	public static string TableViewName
	{
		get	{ return "MealPlan_PlanCost"; }
	}

	#region Members for field 0 (MealPlanKey)
	///<summary>
	/// This read/write property accesses field 'MealPlanKey' of the view.
	///</summary>
	public int MealPlanKey
	{
		// Unboxed as int. This key is the link behind GetMealPlansRow.
		get	{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
		set	{ _c1DataRow.SetFieldValue(0, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealPlanKey' is null.
	///</summary>
	public bool IsMealPlanKeyNull()
	{ return _c1DataRow.IsFieldValueNull(0); }
	///<summary>
	/// This method sets the field 'MealPlanKey' to null.
	///</summary>
	public void SetMealPlanKeyNull()
		{ _c1DataRow.SetFieldValueNull(0); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealPlanKey { get { return "MealPlanKey"; } }

	#endregion

	#region Members for field 1 (MealPlanName)
	///<summary>
	/// This read/write property accesses field 'MealPlanName' of the view.
	///</summary>
	public string MealPlanName
	{
		get	{ return (string)_c1DataRow.GetFieldValueNotNull(1); }
		set	{ _c1DataRow.SetFieldValue(1, value); }
	}
	///<summary>
	/// This method checks whether the field 'MealPlanName' is null.
	///</summary>
	public bool IsMealPlanNameNull()
	{ return _c1DataRow.IsFieldValueNull(1); }
	///<summary>
	/// This method sets the field 'MealPlanName' to null.
	///</summary>
	public void SetMealPlanNameNull()
		{ _c1DataRow.SetFieldValueNull(1); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMealPlanName { get { return "MealPlanName"; } }

	#endregion

	#region Members for field 2 (Meal_Plan_Cost)
	///<summary>
	/// This read/write property accesses field 'Meal_Plan_Cost' of the view.
	///</summary>
	public double Meal_Plan_Cost
	{
		// The view column behind this property is "Meal Plan Cost", with spaces (see
		// FieldNameMeal_Plan_Cost). A lookup by the string "Meal_Plan_Cost" would name a different
		// column.
		get	{ return (double)_c1DataRow.GetFieldValueNotNull(2); }
		set	{ _c1DataRow.SetFieldValue(2, value); }
	}
	///<summary>
	/// This method checks whether the field 'Meal_Plan_Cost' is null.
	///</summary>
	public bool IsMeal_Plan_CostNull()
	{ return _c1DataRow.IsFieldValueNull(2); }
	///<summary>
	/// This method sets the field 'Meal_Plan_Cost' to null.
	///</summary>
	public void SetMeal_Plan_CostNull()
		{ _c1DataRow.SetFieldValueNull(2); }

	///<summary>
	/// This field's value identifies this column when accessed as a field in a C1DataRow.
	///</summary>
	public static string FieldNameMeal_Plan_Cost { get { return "Meal Plan Cost"; } }

	#endregion

#region Relations

	///<summary>
	/// This method navigates to the parent row in the relation 'MealPlans - MealPlan_PlanCost'. 
	/// If no row is found, it returns null.
	///</summary>
	public MealPlansRow GetMealPlansRow () {
	// The relation name must match the schema exactly. It returns null when no MealPlans row is
	// linked.
	C1.Data.C1DataRow parentRow = _c1DataRow.GetParentRow ("MealPlans - MealPlan_PlanCost");
	// The parent is wrapped without a rowset check, and each call creates a new instance.
	return (parentRow == null ? null : new MealPlansRow(parentRow));
	}
#endregion
}

}

#endregion
