// The obdalia data library (015) with its typed rows (016): a nutrient and an ingredient of it, written and read back through
// the ds_nutrients wrappers on a fresh stand-in database.
using C1.Data;
using Xunit;
using obdalia.DataObjects.ds_nutrients;

namespace Data.Tests
{
    public class NutrientsTests
    {
        private readonly C1SchemaDef _schemaDef;

        public NutrientsTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new obdalia.DataClass().Schema_nutrients;
        }

        [Fact]
        public void ANutrientAndAnIngredientSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_nutrients");
            NutrientsRow nutrient = NutrientsRow.Obj(LookupsTests.NewRow(ds, "Nutrients"));
            nutrient.NutrientDesc = "Oats";
            nutrient.ActiveFlag = true;
            nutrient.NutrientTypeKey = 5;
            nutrient.SetNutrientCodeNull();
            IngredientsRow ingredient = IngredientsRow.Obj(LookupsTests.NewRow(ds, "Ingredients"));
            ingredient.NutrientKey = nutrient.NutrientKey;
            ingredient.IngredientName = "Rolled oats";
            ingredient.ActiveFlag = false;
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_nutrients");
            NutrientsRow read = NutrientsRow.Obj(new C1DataRow(fresh.Tables["Nutrients"].Rows[0]));
            Assert.Equal("Oats", read.NutrientDesc);
            Assert.True(read.ActiveFlag);
            Assert.Equal(5, read.NutrientTypeKey);
            Assert.True(read.IsNutrientCodeNull());
            IngredientsRow child = Assert.Single(read.GetIngredientsRows());
            Assert.Equal("Rolled oats", child.IngredientName);
            Assert.False(child.ActiveFlag);
            Assert.True(child.IsNotesNull());
            Assert.Equal(read.NutrientKey, child.GetNutrientsRow().NutrientKey);
            Assert.Empty(child.GetFoodImagesRows());
        }
    }
}
