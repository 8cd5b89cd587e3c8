/*
 * Wraps one Supplements row of ds_supplements, the parent returned by the GetSupplementsRow
 * methods of SupplementClaimsRow, SupplementFactsRow and SupplementPurposesRow. Obj checks and
 * wraps a raw C1DataRow, and the 22 columns at ordinals 0 to 21 become typed properties. Each
 * property is backed by a cast of GetFieldValueNotNull and comes with IsXNull, SetXNull and a
 * FieldName constant. Each of the seven child lookups is paired with a RelationName constant. For
 * those three children, the same literals appear in their parent lookups, so navigation in both
 * directions names one relation.
 */
namespace seldebex.DataObjects.ds_supplements
{
	using System;
	using C1.Data;

	//****************
	// row wrapper

	public class SupplementsRow
	{
		/// <summary>
		/// The wrapper keeps no field values of its own, so every property reads and writes this
		/// row.
		/// </summary>
		private C1DataRow _c1DataRow;

		internal SupplementsRow(C1DataRow c1DataRow)
		{
			// No rowset check here; Obj is the checked entry point, while the child wrappers'
			// GetSupplementsRow methods call this constructor directly.
			_c1DataRow = c1DataRow;
		}

		public static SupplementsRow Obj(C1DataRow c1DataRow)
		{
			// A null row, or one whose dataset and rowset names are not ds_supplements and
			// Supplements, gives null, not an exception.
			if (c1DataRow == null || !c1DataRow.CheckFullRowsetName(@"ds_supplements", @"Supplements")) return null;
			return new SupplementsRow(c1DataRow);
		}

		public C1.Data.C1DataRow Row
		{
			get
			{
				// Exposes the wrapped row so callers can reach C1DataRow members the typed
				// properties do not cover.
				return _c1DataRow;
			}
		}

		//-----------------
		// table/view name

		public static string TableViewName
		{
			get
			{
				// Matches the rowset name Obj checks against.
				return "Supplements";
			}
		}

		//--------------
		// Fields

		public Int32 SupplementKey
		{
			get
			{
				// Ordinal 0; the boxed value must be exactly Int32 or the unboxing cast throws
				// InvalidCastException.
				return (Int32)_c1DataRow.GetFieldValueNotNull(0);
			}
			set
			{
				_c1DataRow.SetFieldValue(0, value);
			}
		}

		public Boolean IsSupplementKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(0);
		}

		public void SetSupplementKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameSupplementKey
		{
			get
			{
				return "SupplementKey";
			}
		}

		//-------------

		public String SupplementName
		{
			get
			{
				// String fields use a reference cast rather than an unboxing cast, so any stored
				// value that is not a string throws InvalidCastException.
				return (String)_c1DataRow.GetFieldValueNotNull(1);
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public Boolean IsSupplementNameNull()
		{
			return _c1DataRow.IsFieldValueNull(1);
		}

		public void SetSupplementNameNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNameSupplementName
		{
			get
			{
				return "SupplementName";
			}
		}

		//-------------

		public Boolean SupplementActiveFlag
		{
			get
			{
				// The stored flag must be a boxed Boolean; a numeric 0 or 1 fails this cast.
				return (Boolean)_c1DataRow.GetFieldValueNotNull(2);
			}
			set
			{
				_c1DataRow.SetFieldValue(2, value);
			}
		}

		public Boolean IsSupplementActiveFlagNull()
		{
			return _c1DataRow.IsFieldValueNull(2);
		}

		public void SetSupplementActiveFlagNull()
		{
			_c1DataRow.SetFieldValueNull(2);
		}

		public static string FieldNameSupplementActiveFlag
		{
			get
			{
				return "SupplementActiveFlag";
			}
		}

		//-------------

		public Int32 ServingSizeUOMkey
		{
			get
			{
				// Ordinal 3, between SupplementActiveFlag at 2 and SupplementTypeKey at 4; every
				// index in this class follows that column order.
				return (Int32)_c1DataRow.GetFieldValueNotNull(3);
			}
			set
			{
				_c1DataRow.SetFieldValue(3, value);
			}
		}

		public Boolean IsServingSizeUOMkeyNull()
		{
			// Test before reading ServingSizeUOMkey when the column may hold a database null.
			return _c1DataRow.IsFieldValueNull(3);
		}

		public void SetServingSizeUOMkeyNull()
		{
			_c1DataRow.SetFieldValueNull(3);
		}

		public static string FieldNameServingSizeUOMkey
		{
			get
			{
				return "ServingSizeUOMkey";
			}
		}

		//-------------

		public Int32 SupplementTypeKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(4);
			}
			set
			{
				_c1DataRow.SetFieldValue(4, value);
			}
		}

		public Boolean IsSupplementTypeKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(4);
		}

		public void SetSupplementTypeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(4);
		}

		public static string FieldNameSupplementTypeKey
		{
			get
			{
				return "SupplementTypeKey";
			}
		}

		//-------------

		public Int32 GlycemicIndex
		{
			get
			{
				// GlycemicIndex is held as Int32, so a column value stored as a decimal or
				// floating type cannot be read here.
				return (Int32)_c1DataRow.GetFieldValueNotNull(5);
			}
			set
			{
				_c1DataRow.SetFieldValue(5, value);
			}
		}

		public Boolean IsGlycemicIndexNull()
		{
			return _c1DataRow.IsFieldValueNull(5);
		}

		public void SetGlycemicIndexNull()
		{
			_c1DataRow.SetFieldValueNull(5);
		}

		public static string FieldNameGlycemicIndex
		{
			get
			{
				return "GlycemicIndex";
			}
		}

		//-------------

		public Int32 ManufacturerKey
		{
			get
			{
				// Reads ordinal 6; if the column order changed, this would quietly return another
				// Int32 column rather than fail, as long as the type still matched.
				return (Int32)_c1DataRow.GetFieldValueNotNull(6);
			}
			set
			{
				_c1DataRow.SetFieldValue(6, value);
			}
		}

		public Boolean IsManufacturerKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(6);
		}

		public void SetManufacturerKeyNull()
		{
			_c1DataRow.SetFieldValueNull(6);
		}

		public static string FieldNameManufacturerKey
		{
			get
			{
				return "ManufacturerKey";
			}
		}

		//-------------

		public String SupplementCode
		{
			get
			{
				// SupplementCode is a String, while BarscanCode at ordinal 13 is an Int32, so the
				// two codes are read with different casts.
				return (String)_c1DataRow.GetFieldValueNotNull(7);
			}
			set
			{
				_c1DataRow.SetFieldValue(7, value);
			}
		}

		public Boolean IsSupplementCodeNull()
		{
			return _c1DataRow.IsFieldValueNull(7);
		}

		public void SetSupplementCodeNull()
		{
			_c1DataRow.SetFieldValueNull(7);
		}

		public static string FieldNameSupplementCode
		{
			get
			{
				return "SupplementCode";
			}
		}

		//-------------

		public Int32 SupplementMethodKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(8);
			}
			set
			{
				_c1DataRow.SetFieldValue(8, value);
			}
		}

		public Boolean IsSupplementMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(8);
		}

		public void SetSupplementMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(8);
		}

		public static string FieldNameSupplementMethodKey
		{
			get
			{
				return "SupplementMethodKey";
			}
		}

		//-------------

		public Int32 SupplementGroupKey
		{
			get
			{
				return (Int32)_c1DataRow.GetFieldValueNotNull(9);
			}
			set
			{
				_c1DataRow.SetFieldValue(9, value);
			}
		}

		public Boolean IsSupplementGroupKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(9);
		}

		public void SetSupplementGroupKeyNull()
		{
			_c1DataRow.SetFieldValueNull(9);
		}

		public static string FieldNameSupplementGroupKey
		{
			get
			{
				return "SupplementGroupKey";
			}
		}

		//-------------

		public Single ServingSize
		{
			get
			{
				// Single needs the exact boxed type: a value stored as Double, for example 2.5d,
				// throws InvalidCastException here even though it fits in a float.
				return (Single)_c1DataRow.GetFieldValueNotNull(10);
			}
			set
			{
				_c1DataRow.SetFieldValue(10, value);
			}
		}

		public Boolean IsServingSizeNull()
		{
			return _c1DataRow.IsFieldValueNull(10);
		}

		public void SetServingSizeNull()
		{
			_c1DataRow.SetFieldValueNull(10);
		}

		public static string FieldNameServingSize
		{
			get
			{
				return "ServingSize";
			}
		}

		//-------------

		public Single ServingMilligrams
		{
			get
			{
				// ServingMilligrams follows the same Single cast rule as ServingSize at ordinal
				// 10.
				return (Single)_c1DataRow.GetFieldValueNotNull(11);
			}
			set
			{
				_c1DataRow.SetFieldValue(11, value);
			}
		}

		public Boolean IsServingMilligramsNull()
		{
			return _c1DataRow.IsFieldValueNull(11);
		}

		public void SetServingMilligramsNull()
		{
			_c1DataRow.SetFieldValueNull(11);
		}

		public static string FieldNameServingMilligrams
		{
			get
			{
				return "ServingMilligrams";
			}
		}

		//-------------

		public Int32 ConserveMethodKey
		{
			get
			{
				// ConserveMethodKey at ordinal 12 is read as Int32, like the other key columns at
				// 3, 4, 6, 8 and 9.
				return (Int32)_c1DataRow.GetFieldValueNotNull(12);
			}
			set
			{
				_c1DataRow.SetFieldValue(12, value);
			}
		}

		public Boolean IsConserveMethodKeyNull()
		{
			return _c1DataRow.IsFieldValueNull(12);
		}

		public void SetConserveMethodKeyNull()
		{
			_c1DataRow.SetFieldValueNull(12);
		}

		public static string FieldNameConserveMethodKey
		{
			get
			{
				return "ConserveMethodKey";
			}
		}

		//-------------

		public Int32 BarscanCode
		{
			get
			{
				// BarscanCode is an Int32, so codes above 2147483647 cannot be held by this
				// property.
				return (Int32)_c1DataRow.GetFieldValueNotNull(13);
			}
			set
			{
				_c1DataRow.SetFieldValue(13, value);
			}
		}

		public Boolean IsBarscanCodeNull()
		{
			return _c1DataRow.IsFieldValueNull(13);
		}

		public void SetBarscanCodeNull()
		{
			_c1DataRow.SetFieldValueNull(13);
		}

		public static string FieldNameBarscanCode
		{
			get
			{
				return "BarscanCode";
			}
		}

		//-------------

		public String SupplementDesc
		{
			get
			{
				// Ordinals 14 to 21 are all String columns read the same way; only the index and
				// name differ.
				return (String)_c1DataRow.GetFieldValueNotNull(14);
			}
			set
			{
				_c1DataRow.SetFieldValue(14, value);
			}
		}

		public Boolean IsSupplementDescNull()
		{
			return _c1DataRow.IsFieldValueNull(14);
		}

		public void SetSupplementDescNull()
		{
			_c1DataRow.SetFieldValueNull(14);
		}

		public static string FieldNameSupplementDesc
		{
			get
			{
				return "SupplementDesc";
			}
		}

		//-------------

		public String RecommendedUse
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(15);
			}
			set
			{
				_c1DataRow.SetFieldValue(15, value);
			}
		}

		public Boolean IsRecommendedUseNull()
		{
			return _c1DataRow.IsFieldValueNull(15);
		}

		public void SetRecommendedUseNull()
		{
			_c1DataRow.SetFieldValueNull(15);
		}

		public static string FieldNameRecommendedUse
		{
			get
			{
				return "RecommendedUse";
			}
		}

		//-------------

		public String Warning
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(16);
			}
			set
			{
				_c1DataRow.SetFieldValue(16, value);
			}
		}

		public Boolean IsWarningNull()
		{
			return _c1DataRow.IsFieldValueNull(16);
		}

		public void SetWarningNull()
		{
			_c1DataRow.SetFieldValueNull(16);
		}

		public static string FieldNameWarning
		{
			get
			{
				return "Warning";
			}
		}

		//-------------

		public String Theory
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(17);
			}
			set
			{
				_c1DataRow.SetFieldValue(17, value);
			}
		}

		public Boolean IsTheoryNull()
		{
			return _c1DataRow.IsFieldValueNull(17);
		}

		public void SetTheoryNull()
		{
			_c1DataRow.SetFieldValueNull(17);
		}

		public static string FieldNameTheory
		{
			get
			{
				return "Theory";
			}
		}

		//-------------

		public String ScientificSupport
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(18);
			}
			set
			{
				_c1DataRow.SetFieldValue(18, value);
			}
		}

		public Boolean IsScientificSupportNull()
		{
			return _c1DataRow.IsFieldValueNull(18);
		}

		public void SetScientificSupportNull()
		{
			_c1DataRow.SetFieldValueNull(18);
		}

		public static string FieldNameScientificSupport
		{
			get
			{
				return "ScientificSupport";
			}
		}

		//-------------

		public String Safety
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(19);
			}
			set
			{
				_c1DataRow.SetFieldValue(19, value);
			}
		}

		public Boolean IsSafetyNull()
		{
			return _c1DataRow.IsFieldValueNull(19);
		}

		public void SetSafetyNull()
		{
			_c1DataRow.SetFieldValueNull(19);
		}

		public static string FieldNameSafety
		{
			get
			{
				return "Safety";
			}
		}

		//-------------

		public String Value
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(20);
			}
			set
			{
				_c1DataRow.SetFieldValue(20, value);
			}
		}

		public Boolean IsValueNull()
		{
			return _c1DataRow.IsFieldValueNull(20);
		}

		public void SetValueNull()
		{
			_c1DataRow.SetFieldValueNull(20);
		}

		public static string FieldNameValue
		{
			get
			{
				return "Value";
			}
		}

		//-------------

		public String Reference
		{
			get
			{
				return (String)_c1DataRow.GetFieldValueNotNull(21);
			}
			set
			{
				_c1DataRow.SetFieldValue(21, value);
			}
		}

		public Boolean IsReferenceNull()
		{
			return _c1DataRow.IsFieldValueNull(21);
		}

		public void SetReferenceNull()
		{
			_c1DataRow.SetFieldValueNull(21);
		}

		public static string FieldNameReference
		{
			get
			{
				return "Reference";
			}
		}

		//--------------
		// Relations

		public SupplementClaimsRow[] GetSupplementClaimsRows()
		{
			// Returns the named relation's child rows as wrappers in the same order; when
			// GetChildRows yields no rows, n is 0 and the result is an empty array.
			C1DataRow[] rows = _c1DataRow.GetChildRows("Supplements - SupplementClaims");
			int n = rows.Length;
			SupplementClaimsRow[] wrap = new SupplementClaimsRow[n];
			// Each child is wrapped through its constructor, so no rowset-name check is made on
			// it; a three-row result gives a three-element array whose indices match the rows.
			for (int i = 0; i < n; i++) wrap[i] = new SupplementClaimsRow(rows[i]);
			return wrap;
		}

		/// <summary>
		/// Must stay identical to the literal in SupplementClaimsRow.GetSupplementsRow and in
		/// GetSupplementClaimsRows above, since the relation is looked up by this exact text,
		/// spaces and hyphen included.
		/// </summary>
		public static string RelationNameSupplements___SupplementClaims
		{
			get
			{
				return "Supplements - SupplementClaims";
			}
		}

		public SupplementFactsRow[] GetSupplementFactsRows()
		{
			C1DataRow[] rows = _c1DataRow.GetChildRows("Supplements - SupplementFacts");
			int n = rows.Length;
			SupplementFactsRow[] wrap = new SupplementFactsRow[n];
			for (int i = 0; i < n; i++) wrap[i] = new SupplementFactsRow(rows[i]);
			return wrap;
		}

		/// <summary>
		/// Must match the literal in SupplementFactsRow.GetSupplementsRow and in
		/// GetSupplementFactsRows above.
		/// </summary>
		public static string RelationNameSupplements___SupplementFacts
		{
			get
			{
				return "Supplements - SupplementFacts";
			}
		}

		public SupplementPurposesRow[] GetSupplementPurposesRows()
		{
			C1DataRow[] rows = _c1DataRow.GetChildRows("Supplements - SupplementPurposes");
			int n = rows.Length;
			SupplementPurposesRow[] wrap = new SupplementPurposesRow[n];
			for (int i = 0; i < n; i++) wrap[i] = new SupplementPurposesRow(rows[i]);
			return wrap;
		}

		/// <summary>
		/// Must match the literal used by SupplementPurposesRow.GetSupplementsRow.
		/// </summary>
		public static string RelationNameSupplements___SupplementPurposes
		{
			get
			{
				return "Supplements - SupplementPurposes";
			}
		}

		public SupplementRelationsRow[] GetSupplementRelationsRows()
		{
			// Same pattern for the SupplementRelations relation; each wrapper is created with new,
			// bypassing any factory check.
			C1DataRow[] rows = _c1DataRow.GetChildRows("Supplements - SupplementRelations");
			int n = rows.Length;
			SupplementRelationsRow[] wrap = new SupplementRelationsRow[n];
			for (int i = 0; i < n; i++) wrap[i] = new SupplementRelationsRow(rows[i]);
			return wrap;
		}

		public static string RelationNameSupplements___SupplementRelations
		{
			get
			{
				return "Supplements - SupplementRelations";
			}
		}

		public SupplementIngredientsRow[] GetSupplementIngredientsRows()
		{
			// Ingredient children are fetched and wrapped one for one, in the order GetChildRows
			// gives them.
			C1DataRow[] rows = _c1DataRow.GetChildRows("Supplements - SupplementIngredients");
			int n = rows.Length;
			SupplementIngredientsRow[] wrap = new SupplementIngredientsRow[n];
			for (int i = 0; i < n; i++) wrap[i] = new SupplementIngredientsRow(rows[i]);
			return wrap;
		}

		public static string RelationNameSupplements___SupplementIngredients
		{
			get
			{
				return "Supplements - SupplementIngredients";
			}
		}

		public SupplementImagesRow[] GetSupplementImagesRows()
		{
			// Image children follow the same fetch-and-wrap pattern; the array length equals the
			// child row count.
			C1DataRow[] rows = _c1DataRow.GetChildRows("Supplements - SupplementImages");
			int n = rows.Length;
			SupplementImagesRow[] wrap = new SupplementImagesRow[n];
			for (int i = 0; i < n; i++) wrap[i] = new SupplementImagesRow(rows[i]);
			return wrap;
		}

		public static string RelationNameSupplements___SupplementImages
		{
			get
			{
				return "Supplements - SupplementImages";
			}
		}

		public ShoppingItemsRow[] GetShoppingItemsRows()
		{
			// ShoppingItems rows are reached as children of this row through this relation name
			// and are wrapped the same way.
			C1DataRow[] rows = _c1DataRow.GetChildRows("Supplements - ShoppingItems");
			int n = rows.Length;
			ShoppingItemsRow[] wrap = new ShoppingItemsRow[n];
			for (int i = 0; i < n; i++) wrap[i] = new ShoppingItemsRow(rows[i]);
			return wrap;
		}

		/// <summary>
		/// The hyphen-separated form matches the literal passed to GetChildRows in
		/// GetShoppingItemsRows.
		/// </summary>
		public static string RelationNameSupplements___ShoppingItems
		{
			get
			{
				return "Supplements - ShoppingItems";
			}
		}

	}

}
