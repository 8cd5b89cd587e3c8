// The garrelor data library (009) with its typed rows (010): a conditioning plan and one of its days, written and read back
// through the ds_cond_plan wrappers on a fresh stand-in database.
using C1.Data;
using Xunit;
using garrelor.DataObjects.ds_cond_plan;

namespace Data.Tests
{
    public class FitnessTests
    {
        private readonly C1SchemaDef _schemaDef;

        public FitnessTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new garrelor.DataClass().Schema_fitness;
        }

        [Fact]
        public void APlanAndADaySetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_cond_plan");
            ConditionPlansRow plan = ConditionPlansRow.Obj(LookupsTests.NewRow(ds, "ConditionPlans"));
            plan.ConditionPlanName = "Base";
            plan.ActiveFlag = true;
            plan.WeekFrequencyKey = 3;
            plan.SetNotesNull();
            ConditionPlanDaysRow day = ConditionPlanDaysRow.Obj(LookupsTests.NewRow(ds, "ConditionPlanDays"));
            day.ConditionPlanKey = plan.ConditionPlanKey;
            day.DayNbr = 2;
            day.Notes = "intervals";
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_cond_plan");
            ConditionPlansRow read = ConditionPlansRow.Obj(new C1DataRow(fresh.Tables["ConditionPlans"].Rows[0]));
            Assert.Equal("Base", read.ConditionPlanName);
            Assert.True(read.ActiveFlag);
            Assert.Equal(3, read.WeekFrequencyKey);
            Assert.True(read.IsNotesNull());
            Assert.True(read.IsUOMClassKeyNull());
            ConditionPlanDaysRow child = Assert.Single(read.GetConditionPlanDaysRows());
            Assert.Equal(2, child.DayNbr);
            Assert.Equal("intervals", child.Notes);
            Assert.True(child.IsActiveFlagNull());
            Assert.Equal(read.ConditionPlanKey, child.GetConditionPlansRow().ConditionPlanKey);
            Assert.Empty(child.GetConditionPlanTimingRows());
        }
    }
}
