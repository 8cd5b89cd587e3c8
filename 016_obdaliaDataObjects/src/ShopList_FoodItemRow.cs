using C1.Data;

namespace obdalia.DataObjects
{
	/// <summary>
	/// Typed view over one row of the ShopList_FoodItem rowset. Columns 1 to 4 hold keys, and
	/// columns 6 to 8 hold the matching descriptions for columns 2 to 4.
	/// </summary>
	public class ShopList_FoodItemRow
	{
		private C1DataRow _c1DataRow;
		
		internal ShopList_FoodItemRow(C1DataRow c1DataRow){
			_c1DataRow = c1DataRow;
		}

		/// <summary>
		/// Returns null for a null row or for a row that does not belong to ShopList_FoodItem.
		/// </summary>
		public static ShopList_FoodItemRow Obj(C1DataRow c1DataRow) {
			return (((c1DataRow == null)  ||  (! c1DataRow.CheckFullRowsetName("", "ShopList_FoodItem")))? null: new ShopList_FoodItemRow(c1DataRow));
		}

		/// <summary>
		/// Underlying C1DataRow
		/// </summary>
		public C1DataRow Row{
			get{ return _c1DataRow; }
		}		

		/// <summary>
		/// Name of the table "ShopList_FoodItem"
		/// </summary>
		public static string TableName{
			get{ return "ShopList_FoodItem"; }
		}


		public int ShoppingItemKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(0); }
			set{ _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsShoppingItemKeyNull(){
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetShoppingItemKeyNull(){
			_c1DataRow.SetFieldValueNull(0);
		}

		/// <summary>
		/// Returns name of the column ShoppingItemKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameShoppingItemKey{
			get{ return "ShoppingItemKey"; }
		}
		
		
		public int IngredientKey{
			// All the int keys are unboxed directly, so the stored value must be a boxed int. A
			// key stored as long or short throws InvalidCastException.
			get{ return (int)_c1DataRow.GetFieldValueNotNull(1); }
			set{ _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsIngredientKeyNull(){
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetIngredientKeyNull(){
			_c1DataRow.SetFieldValueNull(1);
		}

		/// <summary>
		/// Returns name of the column IngredientKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameIngredientKey{
			get{ return "IngredientKey"; }
		}
		
		
		public int ManufacturerKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(2); }
			set{ _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsManufacturerKeyNull(){
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetManufacturerKeyNull(){
			_c1DataRow.SetFieldValueNull(2);
		}

		/// <summary>
		/// Returns name of the column ManufacturerKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameManufacturerKey{
			get{ return "ManufacturerKey"; }
		}
		
		
		public int ContainerKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(3); }
			set{ _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsContainerKeyNull(){
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetContainerKeyNull(){
			_c1DataRow.SetFieldValueNull(3);
		}

		/// <summary>
		/// Returns name of the column ContainerKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameContainerKey{
			get{ return "ContainerKey"; }
		}
		
		
		public int ConservationMethodKey{
			get{ return (int)_c1DataRow.GetFieldValueNotNull(4); }
			set{ _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsConservationMethodKeyNull(){
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetConservationMethodKeyNull(){
			_c1DataRow.SetFieldValueNull(4);
		}

		/// <summary>
		/// Returns name of the column ConservationMethodKey in underlying C1DataRow.
		/// </summary>
		public static string FieldNameConservationMethodKey{
			get{ return "ConservationMethodKey"; }
		}
		
		
		public string RecipeName{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(5); }
			set{ _c1DataRow.SetFieldValue(5, value); }
		}

		public bool IsRecipeNameNull(){
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetRecipeNameNull(){
			_c1DataRow.SetFieldValueNull(5);
		}

		/// <summary>
		/// Returns name of the column RecipeName in underlying C1DataRow.
		/// </summary>
		public static string FieldNameRecipeName{
			get{ return "RecipeName"; }
		}
		
		
		/// <summary>
		/// Setting ManufacturerKey does not refresh this description. The two columns are written
		/// independently, so they can disagree until the row is reloaded.
		/// </summary>
		public string ManufacturerDesc{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(6); }
			set{ _c1DataRow.SetFieldValue(6, value); }
		}

		public bool IsManufacturerDescNull(){
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetManufacturerDescNull(){
			_c1DataRow.SetFieldValueNull(6);
		}

		/// <summary>
		/// Returns name of the column ManufacturerDesc in underlying C1DataRow.
		/// </summary>
		public static string FieldNameManufacturerDesc{
			get{ return "ManufacturerDesc"; }
		}
		
		
		public string ContainerDesc{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(7); }
			set{ _c1DataRow.SetFieldValue(7, value); }
		}

		public bool IsContainerDescNull(){
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetContainerDescNull(){
			_c1DataRow.SetFieldValueNull(7);
		}

		/// <summary>
		/// Returns name of the column ContainerDesc in underlying C1DataRow.
		/// </summary>
		public static string FieldNameContainerDesc{
			get{ return "ContainerDesc"; }
		}
		
		
		public string ConservationMethodDesc{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(8); }
			set{ _c1DataRow.SetFieldValue(8, value); }
		}

		public bool IsConservationMethodDescNull(){
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetConservationMethodDescNull(){
			_c1DataRow.SetFieldValueNull(8);
		}

		/// <summary>
		/// Returns name of the column ConservationMethodDesc in underlying C1DataRow.
		/// </summary>
		public static string FieldNameConservationMethodDesc{
			get{ return "ConservationMethodDesc"; }
		}
		
		
		public string Food_Item{
			get{ return (string)_c1DataRow.GetFieldValueNotNull(9); }
			set{ _c1DataRow.SetFieldValue(9, value); }
		}

		public bool IsFood_ItemNull(){
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetFood_ItemNull(){
			_c1DataRow.SetFieldValueNull(9);
		}

		/// <summary>
		/// Returns name of the column Food Item in underlying C1DataRow.
		/// </summary>
		public static string FieldNameFood_Item{
			// The column name contains a space, "Food Item", while the property uses an
			// underscore.
			get{ return "Food Item"; }
		}
		
		
	}
}
