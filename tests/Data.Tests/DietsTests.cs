// The dl_diets data library (028) with its typed rows (006): a diet and one of its stages, written and read back through the
// ds_Diets wrappers on a fresh stand-in database.
using C1.Data;
using Xunit;
using dl_diets.DataObjects.ds_Diets;

namespace Data.Tests
{
    public class DietsTests
    {
        private readonly C1SchemaDef _schemaDef;

        public DietsTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new dl_diets.DataClass().Schema_Diets;
        }

        [Fact]
        public void ADietAndAStageSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_Diets");
            DietsRow diet = DietsRow.Obj(LookupsTests.NewRow(ds, "Diets"));
            diet.DietDesc = "Low carb";
            diet.DietActiveFlag = true;
            diet.DietTypeKey = 3;
            diet.SetDietExplNull();
            DietStagesRow stage = DietStagesRow.Obj(LookupsTests.NewRow(ds, "DietStages"));
            stage.DietKey = diet.DietKey;
            stage.StageNo = 1;
            stage.StageDesc = "Induction";
            stage.ActiveFlag = false;
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_Diets");
            DietsRow read = DietsRow.Obj(new C1DataRow(fresh.Tables["Diets"].Rows[0]));
            Assert.Equal("Low carb", read.DietDesc);
            Assert.True(read.DietActiveFlag);
            Assert.Equal(3, read.DietTypeKey);
            Assert.True(read.IsDietExplNull());
            Assert.True(read.IsDefaultFlagNull());
            DietStagesRow child = Assert.Single(read.GetDietStagesRows());
            Assert.Equal(1, child.StageNo);
            Assert.Equal("Induction", child.StageDesc);
            Assert.False(child.ActiveFlag);
            Assert.Equal(read.DietKey, child.GetDietsRow().DietKey);
            Assert.Empty(child.GetDietCompositionRows());
        }
    }
}
