// The seldebex data library (023) with its typed rows (024): the schema-level data set filled and updated through the
// data stand-in on a fresh stand-in database; the root drug wrappers index fields by the <Table>Table.FieldName enums.
using System;
using C1.Data;
using seldebex.DataObjects;
using Xunit;

namespace Data.Tests
{
    public class SupplementsTests
    {
        private readonly C1SchemaDef _schemaDef;

        public SupplementsTests()
        {
            StandInDatabase.StandInDatabase.Create();
            _schemaDef = new seldebex.DataClass().Schema_supplements;
        }

        [Fact]
        public void DrugsAndRisksSetThroughTheRootWrappersAreReadBackAfterUpdate()
        {
            C1DataSet ds = LookupsTests.Filled(_schemaDef, "");
            DrugsRow drug = DrugsRow.Obj(LookupsTests.NewRow(ds, "Drugs"));
            drug.DrugName = "Caffeine";
            drug.IntroductionDate = new DateTime(1999, 12, 31);
            drug.PrescriptionFlag = false;
            drug.ActiveFlag = true;
            drug.SetDrugClassKeyNull();
            DrugRisksRow risk = DrugRisksRow.Obj(LookupsTests.NewRow(ds, "DrugRisks"));
            risk.DrugKey = drug.DrugKey;
            risk.DrugRiskDesc = "Insomnia";
            risk.SetActiveFlagNull();
            ds.Update();

            C1DataSet fresh = LookupsTests.Filled(_schemaDef, "");
            DrugsRow read = DrugsRow.Obj(new C1DataRow(fresh.Tables["Drugs"].Rows[0]));
            Assert.Equal("Caffeine", read.DrugName);
            Assert.Equal(new DateTime(1999, 12, 31), read.IntroductionDate);
            Assert.False(read.PrescriptionFlag);
            Assert.True(read.IsDrugClassKeyNull());
            Assert.True(read.IsGenericFlagNull());
            DrugRisksRow child = Assert.Single(read.GetDrugRisksRows());
            Assert.Equal("Insomnia", child.DrugRiskDesc);
            Assert.True(child.IsActiveFlagNull());
            Assert.Equal(read.DrugKey, child.GetDrugsRow().DrugKey);
            Assert.Null(read.GetDrugClassesRow());
            Assert.Null(DrugRisksRow.Obj(read.Row));
        }
    }
}
