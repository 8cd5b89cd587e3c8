// The mirolix data library (013) with its typed rows (014): a meal plan and one of its days, written and read back through the
// ds_mealplans wrappers on a fresh stand-in database.
using C1.Data;
using Xunit;
using mirolix.DataObjects.ds_mealplans;

namespace Data.Tests
{
    public class MealPlansTests
    {
        private readonly C1SchemaDef _schemaDef;

        public MealPlansTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new mirolix.DataClass().dc_mealplans;
        }

        [Fact]
        public void APlanAndADaySetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_mealplans");
            MealPlansRow plan = MealPlansRow.Obj(LookupsTests.NewRow(ds, "MealPlans"));
            plan.MealPlanName = "Cut";
            plan.MealPlanActiveFlag = true;
            plan.WeekFrequencyKey = 1;
            plan.SetMealPlanDescNull();
            MealPlanDaysRow day = MealPlanDaysRow.Obj(LookupsTests.NewRow(ds, "MealPlanDays"));
            day.MealPlanKey = plan.MealPlanKey;
            day.DayNumber = 4;
            day.ActiveFlag = true;
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_mealplans");
            MealPlansRow read = MealPlansRow.Obj(new C1DataRow(fresh.Tables["MealPlans"].Rows[0]));
            Assert.Equal("Cut", read.MealPlanName);
            Assert.True(read.MealPlanActiveFlag);
            Assert.Equal(1, read.WeekFrequencyKey);
            Assert.True(read.IsMealPlanDescNull());
            MealPlanDaysRow child = Assert.Single(read.GetMealPlanDaysRows());
            Assert.Equal(4, child.DayNumber);
            Assert.True(child.ActiveFlag);
            Assert.True(child.IsNotesNull());
            Assert.Equal(read.MealPlanKey, child.GetMealPlansRow().MealPlanKey);
            Assert.Empty(child.GetMealPlanTimingRows());
        }
    }
}
