// The rules of the data stand-in that the data libraries' jobs rest on, shown on the dl_lookups schema.
using System.IO;
using C1.Data;
using Xunit;
using ds_lu_UOM = dl_lookups.DataObjects.ds_lu_UOM;

namespace Data.Tests
{
    public class DataStandInRules
    {
        private readonly C1SchemaDef _schemaDef;

        public DataStandInRules()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new dl_lookups.DataClass().Schema_lookups;
        }

        [Fact]
        public void CheckFullRowsetNameWantsTheRowsOwnDataSetAndRowset()
        {
            C1DataRow row = LookupsTests.NewRow(new C1DataSet(_schemaDef, ""), "UOM");
            Assert.True(row.CheckFullRowsetName("", "UOM"));
            Assert.False(row.CheckFullRowsetName("ds_lu_UOM", "UOM"));
            Assert.False(row.CheckFullRowsetName("", "UOMmetrics"));
        }

        [Fact]
        public void ARelationWithNoRowsGivesNoParentAndAnEmptyArray()
        {
            C1DataSet ds = new C1DataSet(_schemaDef, "ds_lu_UOM");
            ds_lu_UOM.UOMRow uom = ds_lu_UOM.UOMRow.Obj(LookupsTests.NewRow(ds, "UOM"));
            ds_lu_UOM.UOMmetricsRow metric = ds_lu_UOM.UOMmetricsRow.Obj(LookupsTests.NewRow(ds, "UOMmetrics"));
            metric.UOMKey = uom.UOMKey + 1;
            Assert.Empty(uom.GetUOMmetricsRows());
            Assert.Null(metric.GetUOMRow());
        }

        [Fact]
        public void ANewRowTakesTheHighestKeyPlusOne()
        {
            C1DataSet ds = new C1DataSet(_schemaDef, "ds_lu_UOM");
            Assert.Equal(1, ds_lu_UOM.UOMRow.Obj(LookupsTests.NewRow(ds, "UOM")).UOMKey);
            ds_lu_UOM.UOMRow.Obj(LookupsTests.NewRow(ds, "UOM")).UOMKey = 7;
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_lu_UOM");
            Assert.Equal(8, ds_lu_UOM.UOMRow.Obj(LookupsTests.NewRow(fresh, "UOM")).UOMKey);
        }

        [Fact]
        public void ChangedAndDeletedRowsAreWrittenByKey()
        {
            C1DataSet ds = new C1DataSet(_schemaDef, "ds_lu_UOM");
            ds_lu_UOM.UOMRow.Obj(LookupsTests.NewRow(ds, "UOM")).UOMDesc = "g";
            ds_lu_UOM.UOMRow.Obj(LookupsTests.NewRow(ds, "UOM")).UOMDesc = "mg";
            ds.Update();
            ds.Tables["UOM"].Rows[0].Delete();
            ds_lu_UOM.UOMRow.Obj(new C1DataRow(ds.Tables["UOM"].Rows[1])).UOMDesc = "oz";
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "ds_lu_UOM");
            ds_lu_UOM.UOMRow left = ds_lu_UOM.UOMRow.Obj(new C1DataRow((System.Data.DataRow)Assert.Single(fresh.Tables["UOM"].Rows)));
            Assert.Equal(2, left.UOMKey);
            Assert.Equal("oz", left.UOMDesc);
        }

        [Fact]
        public void WithoutASettingOfItsNameTheSchemasOwnConnectionIsUsed()
        {
            string other = StandInDatabase.StandInDatabase.ConfiguredFile() + ".other";
            File.Copy(StandInDatabase.StandInDatabase.ConfiguredFile(), other, true);
            _schemaDef.SerializedSchema.Connection = "NotConfigured";
            _schemaDef.SerializedSchema.Provider = "Mono.Data.Sqlite";
            _schemaDef.SerializedSchema.ConnectionString = "Data Source=" + other;
            C1DataSet ds = new C1DataSet(_schemaDef, "ds_lu_UOM");
            ds_lu_UOM.UOMRow.Obj(LookupsTests.NewRow(ds, "UOM")).UOMDesc = "lb";
            ds.Update();

            Assert.Single(LookupsTests.Filled(_schemaDef, "ds_lu_UOM").Tables["UOM"].Rows);
            Assert.Empty(LookupsTests.Filled(new dl_lookups.DataClass().Schema_lookups, "ds_lu_UOM").Tables["UOM"].Rows);
            File.Delete(other);
        }
    }
}
