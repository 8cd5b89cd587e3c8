// The lanlalin data library (025) with its typed rows (026): ds_WOplans filled and updated through the data stand-in on
// a fresh stand-in database.
using System;
using C1.Data;
using Xunit;
using ds_WOplans = lanlalin.DataObjects.ds_WOplans;

namespace Data.Tests
{
    public class WorkoutPlansTests
    {
        private readonly C1SchemaDef _schemaDef;

        public WorkoutPlansTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new lanlalin.DataClass().Schema_woplans;
        }

        [Fact]
        public void PlansAndTimingsSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_WOplans");
            ds_WOplans.WOPlansRow plan = ds_WOplans.WOPlansRow.Obj(LookupsTests.NewRow(ds, "WOPlans"));
            plan.WOPlanTitle = "Strength A";
            plan.ActiveFlag = true;
            plan.WOPlanDuration = 6;
            plan.CreationDate = new DateTime(2022, 1, 10);
            plan.SetWOPlanDescNull();
            ds_WOplans.WOplanTimingRow monday = ds_WOplans.WOplanTimingRow.Obj(LookupsTests.NewRow(ds, "WOplanTiming"));
            monday.WOplanKey = plan.WOPlankey;
            monday.DayNbr = 1;
            monday.Notes = "legs";
            monday.ActiveFlag = false;
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_WOplans");
            ds_WOplans.WOPlansRow read = ds_WOplans.WOPlansRow.Obj(new C1DataRow(fresh.Tables["WOPlans"].Rows[0]));
            Assert.Equal("Strength A", read.WOPlanTitle);
            Assert.Equal(6, read.WOPlanDuration);
            Assert.Equal(new DateTime(2022, 1, 10), read.CreationDate);
            Assert.True(read.IsWOPlanDescNull());
            Assert.True(read.IsWeekFrequencyKeyNull());
            ds_WOplans.WOplanTimingRow child = Assert.Single(read.GetWOplanTimingRows());
            Assert.Equal(1, child.DayNbr);
            Assert.Equal("legs", child.Notes);
            Assert.False(child.ActiveFlag);
            Assert.Equal(read.WOPlankey, child.GetWOPlansRow().WOPlankey);
            Assert.Empty(child.GetWOPlanExercisesRows());
        }
    }
}
