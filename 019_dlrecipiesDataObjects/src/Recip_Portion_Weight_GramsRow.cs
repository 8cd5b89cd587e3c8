/*
 * Wraps a Recip_Portion_Weight_Grams row: an int RecipeKey at ordinal 0 and a double PortionWeight
 * at ordinal 1. Obj returns null for a null row or one failing the rowset-name check. Two lookups
 * climb named relations to the row's parents, one in Ingredients and one in Recipes, so one weight
 * row ties to both.
 */
namespace dl_recipies.DataObjects
{
	public class Recip_Portion_Weight_GramsRow
	{
		private C1.Data.C1DataRow _c1DataRow;
		internal Recip_Portion_Weight_GramsRow(C1.Data.C1DataRow r )
		{
			_c1DataRow = r;
		}

		public static Recip_Portion_Weight_GramsRow Obj(C1.Data.C1DataRow r )
		{
			if ( r == null || ! r.CheckFullRowsetName( "", "Recip_Portion_Weight_Grams" ) )
			{
				return null;
			}
			return new Recip_Portion_Weight_GramsRow( r );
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
				return "Recip_Portion_Weight_Grams";
			}
		}

		public int RecipeKey 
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

		public bool IsRecipeKeyNull()
		{
			return (_c1DataRow.IsFieldValueNull(0));
		}

		public void SetRecipeKeyNull()
		{
			_c1DataRow.SetFieldValueNull(0);
		}

		public static string FieldNameRecipeKey 
		{
			get
			{
				return "RecipeKey";
			}
		}

		public double PortionWeight 
		{
			get
			{
				// The unboxing cast requires a boxed double exactly; a column value stored as a
				// boxed float or decimal throws InvalidCastException.
				return (double)(_c1DataRow.GetFieldValueNotNull(1));
			}
			set
			{
				_c1DataRow.SetFieldValue(1, value);
			}
		}

		public bool IsPortionWeightNull()
		{
			return (_c1DataRow.IsFieldValueNull(1));
		}

		public void SetPortionWeightNull()
		{
			_c1DataRow.SetFieldValueNull(1);
		}

		public static string FieldNamePortionWeight 
		{
			get
			{
				return "PortionWeight";
			}
		}

		public IngredientsRow GetIngredientsRow()
		{
			// A missing parent yields null rather than an empty wrapper, so callers must check the
			// result before use.
			C1.Data.C1DataRow lrRow = _c1DataRow.GetParentRow( "Ingredients - Recip_Portion_Weight_Grams" );
			return ( lrRow == null ) ? null : new IngredientsRow( lrRow );
		}

		public RecipesRow GetRecipesRow()
		{
			// Same pattern through the Recipes relation, independent of the ingredient lookup.
			C1.Data.C1DataRow lrRow = _c1DataRow.GetParentRow( "Recipes - Recip_Portion_Weight_Grams" );
			return ( lrRow == null ) ? null : new RecipesRow( lrRow );
		}
	}
}
