// The dl_recipies data library (031) with its typed rows (019): ds_recipes filled and updated through the data stand-in
// on a fresh stand-in database.
using C1.Data;
using Xunit;
using ds_recipes = dl_recipies.DataObjects.ds_recipes;

namespace Data.Tests
{
    public class RecipesTests
    {
        private readonly C1SchemaDef _schemaDef;

        public RecipesTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new dl_recipies.DataClass().Schema_Recipes;
        }

        [Fact]
        public void RecipesAndIngredientsSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_recipes");
            ds_recipes.RecipesRow soup = ds_recipes.RecipesRow.Obj(LookupsTests.NewRow(ds, "Recipes"));
            soup.RecipeName = "Lentil soup";
            soup.ActiveFlag = true;
            soup.FeedsQty = 2.5f;
            soup.PrepTime = 40;
            soup.SetInstructionsNull();
            ds_recipes.RecipeIngredientsRow lentils = ds_recipes.RecipeIngredientsRow.Obj(LookupsTests.NewRow(ds, "RecipeIngredients"));
            lentils.RecipeKey = soup.RecipeKey;
            lentils.Seq = 1;
            lentils.Amount = 0.25f;
            lentils.OptionalFlag = false;
            lentils.Notes = "red";
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_recipes");
            ds_recipes.RecipesRow read = ds_recipes.RecipesRow.Obj(new C1DataRow(fresh.Tables["Recipes"].Rows[0]));
            Assert.Equal("Lentil soup", read.RecipeName);
            Assert.Equal(2.5f, read.FeedsQty);
            Assert.Equal(40, read.PrepTime);
            Assert.True(read.IsInstructionsNull());
            Assert.True(read.IsMealTypeKeyNull());
            ds_recipes.RecipeIngredientsRow child = Assert.Single(read.GetRecipeIngredientsRows());
            Assert.Equal(0.25f, child.Amount);
            Assert.False(child.OptionalFlag);
            Assert.Equal("red", child.Notes);
            Assert.Equal(read.RecipeKey, child.GetRecipesRow().RecipeKey);
            Assert.Null(read.GetRecip_MealTypesRow());
        }
    }
}
