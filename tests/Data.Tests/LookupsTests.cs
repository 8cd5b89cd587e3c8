// The dl_lookups data library (011) with its typed rows (012): a data set of the library's schema, filled and updated
// through the data stand-in on a fresh stand-in database.
using System.Data;
using C1.Data;
using Xunit;
using ds_lu_UOM = dl_lookups.DataObjects.ds_lu_UOM;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Data.Tests
{
    public class LookupsTests
    {
        private readonly C1SchemaDef _schemaDef;

        public LookupsTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new dl_lookups.DataClass().Schema_lookups;
        }

        internal static C1DataSet Filled(C1SchemaDef schemaDef, string dataSetName)
        {
            C1DataSet ds = new C1DataSet(schemaDef, dataSetName);
            ds.Fill();
            return ds;
        }

        internal static C1DataRow NewRow(DataSet ds, string rowset)
        {
            DataRow row = ds.Tables[rowset].NewRow();
            ds.Tables[rowset].Rows.Add(row);
            return new C1DataRow(row);
        }

        [Fact]
        public void RowsSetThroughTheTypedWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = Filled(_schemaDef, "ds_lu_UOM");
            ds_lu_UOM.UOMRow kg = ds_lu_UOM.UOMRow.Obj(NewRow(ds, "UOM"));
            kg.UOMDesc = "kg";
            kg.UOMActiveFlag = true;
            kg.Factor = 1000f;
            kg.BaseFlag = true;
            kg.ServingFlag = true;
            kg.SetSeqNoNull();
            ds_lu_UOM.UOMmetricsRow metric = ds_lu_UOM.UOMmetricsRow.Obj(NewRow(ds, "UOMmetrics"));
            metric.UOMKey = kg.UOMKey;
            metric.UOMClassKey = 2;
            ds.Update();

            C1DataSet fresh = Filled(_schemaDef, "ds_lu_UOM");
            ds_lu_UOM.UOMRow read = ds_lu_UOM.UOMRow.Obj(new C1DataRow(fresh.Tables["UOM"].Rows[0]));
            Assert.Equal("kg", read.UOMDesc);
            Assert.Equal(1000f, read.Factor);
            Assert.True(read.ServingFlag);
            Assert.False(read.IsServingFlagNull());
            Assert.True(read.IsMilligramFlagNull());
            Assert.True(read.IsSeqNoNull());
            ds_lu_UOM.UOMmetricsRow child = Assert.Single(read.GetUOMmetricsRows());
            Assert.Equal(2, child.UOMClassKey);
            Assert.Equal(read.UOMKey, child.GetUOMRow().UOMKey);
            Assert.Equal("kg", Assert.Single(read.GetUOM_BaseRows()).UOMDesc);
            Assert.Null(ds_lu_UOM.UOMRow.Obj(child.Row));
            Assert.Null(dl_lookups.DataObjects.UOMRow.Obj(read.Row));
        }
    }
}
