// The dl_athletes data library (004) with its typed rows (005): an athlete and an image of the athlete, written and read back
// through the ds_athletes wrappers on a fresh stand-in database.
using System;
using C1.Data;
using Xunit;
using dl_athletes.DataObjects.ds_athletes;

namespace Data.Tests
{
    public class AthletesTests
    {
        private readonly C1SchemaDef _schemaDef;

        public AthletesTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new dl_athletes.DataClass().Schema_Athletes;
        }

        [Fact]
        public void AnAthleteAndAnImageSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_athletes");
            AthletesRow athlete = AthletesRow.Obj(LookupsTests.NewRow(ds, "Athletes"));
            athlete.AthleteName = "Ann";
            athlete.AthleteActiveFlag = true;
            athlete.DOB = new DateTime(1990, 5, 17);
            athlete.SetBloodTypeKeyNull();
            AthleteImagesRow image = AthleteImagesRow.Obj(LookupsTests.NewRow(ds, "AthleteImages"));
            image.AthleteKey = athlete.AthleteKey;
            image.Image = new byte[] { 1, 2, 3 };
            image.ImageName = "front";
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_athletes");
            AthletesRow read = AthletesRow.Obj(new C1DataRow(fresh.Tables["Athletes"].Rows[0]));
            Assert.Equal("Ann", read.AthleteName);
            Assert.True(read.AthleteActiveFlag);
            Assert.Equal(new DateTime(1990, 5, 17), read.DOB);
            Assert.True(read.IsBloodTypeKeyNull());
            AthleteImagesRow child = Assert.Single(read.GetAthleteImagesRows());
            Assert.Equal(new byte[] { 1, 2, 3 }, child.Image);
            Assert.Equal("front", child.ImageName);
            Assert.True(child.IsNotesNull());
            Assert.Equal(read.AthleteKey, child.GetAthletesRow().AthleteKey);
            Assert.Empty(read.GetAthleteMealPlansRows());
        }
    }
}
