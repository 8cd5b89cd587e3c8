// The express table (003) on a fresh stand-in database: it fills with the rows of a database table or a SELECT,
// shapes the fill with its filter and sort, and writes changed rows back, raising its events.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Data.Common;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Runtime.Serialization;
using C1.Data;
using C1.Data.Express;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace Express.Tests
{
    public class ExpressTableTests
    {
        private readonly string _connectionString;

        public ExpressTableTests()
        {
            _connectionString = "Provider=Mono.Data.Sqlite;Data Source=" + StandInDatabase.StandInDatabase.Create();
            Execute("INSERT INTO Countries (CountryKey, ActiveFlag, CountryDesc, DisplaySeq) VALUES (1, 1, 'Italy', 2), (2, 0, 'Chad', 1), (5, 1, 'Peru', 3)");
        }

        private object Execute(string sql)
        {
            using (DbConnection connection = Utilities.OpenConnection(_connectionString))
            using (DbCommand command = Utilities.CreateCommand(connection, sql, CommandTypeEnum.Text))
                return command.ExecuteScalar();
        }

        // A table made as its constructor makes it once the licence check has passed (the check itself never passes):
        // its field initializers, then Construct.
        private C1ExpressTable NewTable()
        {
            C1ExpressTable table = (C1ExpressTable)FormatterServices.GetUninitializedObject(typeof(C1ExpressTable));
            var initial = new Dictionary<string, object>
            {
                { "_info", "none" }, { "_schemaTableName", "" }, { "_viewID", "" }, { "_fillFilter", "" }, { "_fillSort", "" },
                { "_allowAddNew", true }, { "_allowDelete", true }, { "_initCompleted", true }, { "_dummyImage", new Bitmap(1, 1) },
                { "_caller", Assembly.GetExecutingAssembly() }
            };
            foreach (var field in initial)
                typeof(C1ExpressTable).GetField(field.Key, BindingFlags.NonPublic | BindingFlags.Instance).SetValue(table, field.Value);
            typeof(C1ExpressTable).GetMethod("Construct", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(table, new object[] { null });
            table.ConnectionString = _connectionString;
            return table;
        }

        private C1ExpressTable CountriesTable()
        {
            C1ExpressTable table = NewTable();
            table.DbTableName = "Countries";
            return table;
        }

        // The rows the table hands a bound control.
        private static DataView Rows(C1ExpressTable table)
        {
            return (DataView)((IListSource)table).GetList();
        }

        [Fact]
        public void Constructor_WithoutLicence_Throws()
        {
            Assert.Throws<LicenseException>(() => new C1ExpressTable());
        }

        [Fact]
        public void DbTableName_FillsThatTablesRowsOnRequest_AndFieldsNameItsColumns()
        {
            C1ExpressTable table = CountriesTable();

            Assert.Equal(new[] { "CountryKey", "ActiveFlag", "CountryDesc", "CuisineDesc", "OtherFlag", "DisplaySeq", "DefaultFlag", "CountryCode" },
                table.Fields.Cast<C1ExpressField>().Select(f => f.Name));
            Assert.Equal("Countries", table.TableName);
            DataView rows = Rows(table);
            Assert.Equal(new[] { "Italy", "Chad", "Peru" }, rows.Cast<DataRowView>().Select(r => (string)r["CountryDesc"]));
            Assert.Equal(false, rows[1]["ActiveFlag"]);
        }

        [Fact]
        public void RowAddedAndChanged_IsWrittenBack_WithTheRowUpdateEvents()
        {
            C1ExpressTable table = CountriesTable();
            var events = new List<string>();
            table.BeforeUpdateRow += (s, e) => events.Add("before " + e.Row.RowState);
            table.AfterUpdateRow += (s, e) => events.Add("after");

            DataRowView row = Rows(table).AddNew();
            row["CountryDesc"] = "Fiji";
            row["ActiveFlag"] = true;
            row.EndEdit();
            row["CountryDesc"] = "Fiji Islands";
            row.EndEdit();

            Assert.Equal(6, row["CountryKey"]);
            Assert.Equal("Fiji Islands", Execute("SELECT CountryDesc FROM Countries WHERE CountryKey = 6"));
            Assert.Equal(new[] { "before Added", "after", "before Modified", "after" }, events);
            Assert.Equal(DataRowState.Unchanged, row.Row.RowState);
        }

        [Fact]
        public void RowAddedThroughAFilterThatHidesTheHighestKey_IsWrittenBack()
        {
            Execute("INSERT INTO Countries (CountryKey, ActiveFlag, CountryDesc, DisplaySeq) VALUES (6, 0, 'Laos', 4)");
            C1ExpressTable table = CountriesTable();
            table.FillFilter = "ActiveFlag = 1";

            DataRowView row = Rows(table).AddNew();
            row["CountryDesc"] = "Fiji";
            row["ActiveFlag"] = true;
            row.EndEdit();

            Assert.Equal(7, row["CountryKey"]);
            Assert.Equal("Fiji", Execute("SELECT CountryDesc FROM Countries WHERE CountryKey = 7"));
        }

        [Fact]
        public void FailedWriteWithoutAHandler_LeavesTheErrorOnTheUnsavedRow()
        {
            C1ExpressTable table = CountriesTable();
            DataRowView row = Rows(table)[0];
            table.ExpressConnection.ConnectionString = "Provider=Mono.Data.Sqlite;Data Source=/no/such/folder/tallarex.db"; // the database can't be reached

            row["CountryDesc"] = "Italia";
            row.EndEdit();

            Assert.NotEqual("", row.Row.RowError);
            Assert.Equal(DataRowState.Modified, row.Row.RowState);
        }

        [Fact]
        public void RowDeleted_IsDeletedFromTheDatabase()
        {
            C1ExpressTable table = CountriesTable();
            Rows(table)[0].Delete();

            Assert.Equal(0L, Execute("SELECT COUNT(*) FROM Countries WHERE CountryKey = 1"));
        }

        [Fact]
        public void FailedWrite_RaisesUpdateError_RowKeepsItsChange_AndUnhandledUpdateThrows()
        {
            C1ExpressTable table = CountriesTable();
            DataTable rows = Rows(table).Table;
            Execute("DROP TABLE Countries");
            Exception seen = null;
            bool handle = true;
            table.UpdateError += (s, e) => { seen = e.Exception; e.Handled = handle; };

            rows.Rows[0]["CountryDesc"] = "Italia";
            Assert.IsAssignableFrom<DbException>(seen);
            Assert.Equal(DataRowState.Modified, rows.Rows[0].RowState);
            table.ExpressConnection.DataSet.Update();

            handle = false;
            Assert.ThrowsAny<DbException>(() => table.ExpressConnection.DataSet.Update());
        }

        [Fact]
        public void FillFilterAndFillSort_ShapeTheFill_FillEventsFireInOrder_AndAFilterSetInBeforeFillApplies()
        {
            C1ExpressTable table = CountriesTable();
            table.FillFilter = "DisplaySeq > 0";
            table.FillSort = "DisplaySeq DESC";
            var events = new List<string>();
            table.BeforeFill += (s, e) => { events.Add("BeforeFill"); table.FillFilter = "ActiveFlag = 1"; };
            table.BeforeGenerateSql += (s, e) => events.Add("BeforeGenerateSql");
            table.AfterGenerateSql += (s, e) => events.Add("AfterGenerateSql " + e.Sql);
            table.AfterFill += (s, e) => events.Add("AfterFill " + e.Filter.Count);
            table.ExpressConnection.DataSet.Fill();

            Assert.Equal(new[] { "BeforeFill", "BeforeGenerateSql",
                "AfterGenerateSql SELECT [CountryKey], [ActiveFlag], [CountryDesc], [CuisineDesc], [OtherFlag], [DisplaySeq], [DefaultFlag], [CountryCode] FROM [Countries] WHERE (ActiveFlag = 1) ORDER BY DisplaySeq DESC",
                "AfterFill 1" }, events);
            Assert.Equal(new[] { "Peru", "Italy" }, Rows(table).Cast<DataRowView>().Select(r => (string)r["CountryDesc"]));
        }

        [Fact]
        public void ReadOnly_StopsEdits()
        {
            C1ExpressTable table = CountriesTable();
            table.ReadOnly = true;
            DataView rows = Rows(table);

            Assert.False(rows.AllowEdit);
            Assert.Throws<ReadOnlyException>(() => rows.Table.Rows[0]["CountryDesc"] = "Italia");
            Assert.Throws<ReadOnlyException>(() => rows.Table.Rows.Add(9, true, "Oman"));
            Assert.Equal("Italy", rows[0]["CountryDesc"]);
            Assert.Equal("Italy", Execute("SELECT CountryDesc FROM Countries WHERE CountryKey = 1"));
        }

        [Fact]
        public void SelectCommandText_FillsWithTheSelectsRows()
        {
            C1ExpressTable table = NewTable();
            table.SelectCommandText = "SELECT CountryKey, CountryDesc FROM Countries WHERE DisplaySeq > 1";

            Assert.Equal(new[] { "CountryKey", "CountryDesc" }, table.Fields.Cast<C1ExpressField>().Select(f => f.Name));
            Assert.Equal("", table.DbTableName);
            Assert.Equal(new[] { "Italy", "Peru" }, Rows(table).Cast<DataRowView>().Select(r => (string)r["CountryDesc"]));
        }

        [Fact]
        public void TableName_TakenByAnotherTableOfTheConnection_Throws()
        {
            C1ExpressTable countries = CountriesTable();
            C1ExpressTable other = NewTable();
            other.ConnectionComponent = countries.ExpressConnection;
            other.DbTableName = "Countries";

            Assert.Equal("Countries_1", other.TableName);
            Assert.ThrowsAny<Exception>(() => other.TableName = "Countries");
        }

        [Fact]
        public void DbTableName_ThatIsNoTable_Throws()
        {
            C1ExpressTable table = NewTable();

            Assert.ThrowsAny<Exception>(() => table.DbTableName = "NoSuchTable");
            Assert.Equal("", table.DbTableName);
        }
    }
}
