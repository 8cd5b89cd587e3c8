/*
 * Typed view over one Supl_ItemCost row. It pairs a supplement key and a shopping item key with a
 * cost, a servings count and a container description at ordinals 0 to 4. Reads cast the raw field
 * value to int, float or string, and writes go back to the same C1DataRow. GetShoppingItemsRow
 * follows the relation to the parent shopping item. Obj is the checked entry point and yields null
 * for a null or foreign row.
 */
using C1.Data;

namespace seldebex.DataObjects
{
	public class Supl_ItemCostRow
	{
		C1.Data.C1DataRow _c1DataRow;
		internal Supl_ItemCostRow (C1.Data.C1DataRow c1DataRow)
		{
			_c1DataRow = c1DataRow;
		}

		public static Supl_ItemCostRow Obj(C1.Data.C1DataRow c1DataRow)
		{
			if (c1DataRow != null && c1DataRow.CheckFullRowsetName("", "Supl_ItemCost"))
				return new Supl_ItemCostRow(c1DataRow);
			else
				return null;
		}
		public C1.Data.C1DataRow Row
		{
			get { return _c1DataRow; }
		}

		public static string TableName
		{
			get { return "Supl_ItemCost"; }
		}

		public int SupplementKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(0); }
			set { _c1DataRow.SetFieldValue(0, value); }
		}

		public bool IsSupplementKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(0); }

		public void SetSupplementKeyNull ()
		{ _c1DataRow.SetFieldValueNull(0); }

		public static string FieldNameSupplementKey
		{
			get { return "SupplementKey"; }
		}

		public int ShoppingItemKey
		{
			get { return (int) _c1DataRow.GetFieldValueNotNull(1); }
			set { _c1DataRow.SetFieldValue(1, value); }
		}

		public bool IsShoppingItemKeyNull ()
		{ return _c1DataRow.IsFieldValueNull(1); }

		public void SetShoppingItemKeyNull ()
		{ _c1DataRow.SetFieldValueNull(1); }

		public static string FieldNameShoppingItemKey
		{
			get { return "ShoppingItemKey"; }
		}

		public float Supplement_Cost
		{
			// The float cast unboxes, so a cost stored as a boxed double, say 3.5d, throws
			// InvalidCastException instead of converting.
			get { return (float) _c1DataRow.GetFieldValueNotNull(2); }
			set { _c1DataRow.SetFieldValue(2, value); }
		}

		public bool IsSupplement_CostNull ()
		{ return _c1DataRow.IsFieldValueNull(2); }

		public void SetSupplement_CostNull ()
		{ _c1DataRow.SetFieldValueNull(2); }

		public static string FieldNameSupplement_Cost
		{
			// The column name holds a space where the property name has an underscore.
			get { return "Supplement Cost"; }
		}

		public float ContainerServings
		{
			get { return (float) _c1DataRow.GetFieldValueNotNull(3); }
			set { _c1DataRow.SetFieldValue(3, value); }
		}

		public bool IsContainerServingsNull ()
		{ return _c1DataRow.IsFieldValueNull(3); }

		public void SetContainerServingsNull ()
		{ _c1DataRow.SetFieldValueNull(3); }

		public static string FieldNameContainerServings
		{
			get { return "ContainerServings"; }
		}

		public string ContainerDesc
		{
			get { return (string) _c1DataRow.GetFieldValueNotNull(4); }
			set { _c1DataRow.SetFieldValue(4, value); }
		}

		public bool IsContainerDescNull ()
		{ return _c1DataRow.IsFieldValueNull(4); }

		public void SetContainerDescNull ()
		{ _c1DataRow.SetFieldValueNull(4); }

		public static string FieldNameContainerDesc
		{
			get { return "ContainerDesc"; }
		}

		public ShoppingItemsRow GetShoppingItemsRow ()
		{
			// The result is null when no parent row exists through this relation, so callers must
			// check it before use.
			C1.Data.C1DataRow row = _c1DataRow.GetParentRow("ShoppingItems - Supl_ItemCost");
			return row == null ? null : new ShoppingItemsRow (row);
		}
   }
}
