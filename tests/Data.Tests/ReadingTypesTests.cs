// The dl_readingtypes data library (017) with its typed rows (018): ds_ReadingTypes filled and updated through the data
// stand-in on a fresh stand-in database; its flags are read and written through the row's positional indexer.
using C1.Data;
using Xunit;
using ds_ReadingTypes = dl_readingtypes.DataObjects.ds_ReadingTypes;

namespace Data.Tests
{
    public class ReadingTypesTests
    {
        private readonly C1SchemaDef _schemaDef;

        public ReadingTypesTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new dl_readingtypes.DataClass().Schema_readingtypes;
        }

        [Fact]
        public void ClassesAndTypesSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "ds_ReadingTypes");
            ds_ReadingTypes.ReadingClassesRow vitals = ds_ReadingTypes.ReadingClassesRow.Obj(LookupsTests.NewRow(ds, "ReadingClasses"));
            vitals.ReadingClassDesc = "Vital signs";
            vitals.VitalSignsFlag = true;
            vitals.MeasurementsFlag = false;
            vitals.SetSkinfoldFlagNull();
            ds_ReadingTypes.ReadingTypesRow pulse = ds_ReadingTypes.ReadingTypesRow.Obj(LookupsTests.NewRow(ds, "ReadingTypes"));
            pulse.ReadingTypeDesc = "Pulse";
            pulse.ReadingTypeActiveFlag = true;
            pulse.ReadingClassKey = vitals.ReadingClassKey;
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_ReadingTypes");
            ds_ReadingTypes.ReadingClassesRow read = ds_ReadingTypes.ReadingClassesRow.Obj(new C1DataRow(fresh.Tables["ReadingClasses"].Rows[0]));
            Assert.Equal("Vital signs", read.ReadingClassDesc);
            Assert.True(read.VitalSignsFlag);
            Assert.False(read.MeasurementsFlag);
            Assert.True(read.IsSkinfoldFlagNull());
            Assert.True(read.IsBloodAnalysisFlagNull());
            ds_ReadingTypes.ReadingTypesRow child = Assert.Single(read.GetReadingTypesRows());
            Assert.Equal("Pulse", child.ReadingTypeDesc);
            Assert.True(child.ReadingTypeActiveFlag);
            Assert.Equal(read.ReadingClassKey, child.GetReadingClassesRow().ReadingClassKey);
            Assert.Empty(child.GetReadingTypeUOMRows());
            Assert.Null(ds_ReadingTypes.ReadingTypesRow.Obj(read.Row));
        }
    }
}
