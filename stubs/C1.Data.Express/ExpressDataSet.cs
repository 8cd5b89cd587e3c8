// Stand-in for the express data set: one table per express table of a connection, filled with the SELECT its
// settings give (raising the table's fill and SQL events) and writing each changed row back as it is changed.
using System;
using System.Data;
using System.Data.Common;
using System.Linq;
using C1.Data.SchemaObjects;

namespace C1.Data.Express
{
    /// <summary>
    /// Fill and FillTable mark each table with an extended property once it has been filled, so
    /// OnListRequested fills a table on first request only, and FillTable rebuilds the data set
    /// when the table's columns no longer match its view's fields. The _filling flag is set while a
    /// fill loads rows, which keeps the row events that Watch attaches to each new table from
    /// checking the table for read-only or writing the loaded rows back. Outside a fill, WriteRow
    /// builds its commands through the provider's command builder and hands any failure to the
    /// express table's update-error handler first.
    /// </summary>
    internal class ExpressDataSet : C1DataSet
    {
        internal const string DefName = "Express";
        private const string FilledKey = "ExpressDataSet.Filled";
        private readonly C1ExpressConnection _connection;
        private bool _filling;

        internal ExpressDataSet(C1ExpressConnection connection)
            : base(new C1SchemaDef { SerializedSchema = connection.Schema }, DefName)
        {
            _connection = connection;
            Tables.CollectionChanged += (sender, e) =>
            {
                if (e.Action == System.ComponentModel.CollectionChangeAction.Add)
                    Watch((DataTable)e.Element);
            };
        }

        // The express table whose view is the table `tableName`.
        private C1ExpressTable ExpressTableOf(string tableName)
        {
            return _connection.ExpressTablesArray.Cast<C1ExpressTable>().FirstOrDefault(t => t.TableView != null && t.TableView.Name == tableName);
        }

        // Read-only tables refuse changes; every change made outside a fill is written back at once.
        private void Watch(DataTable table)
        {
            table.RowChanging += (sender, e) =>
            {
                if (!_filling && (e.Action == DataRowAction.Add || e.Action == DataRowAction.Change))
                    CheckWritable(table);
            };
            table.RowDeleting += (sender, e) =>
            {
                if (!_filling)
                    CheckWritable(table);
            };
            table.RowChanged += (sender, e) =>
            {
                if (!_filling && (e.Action == DataRowAction.Add || e.Action == DataRowAction.Change))
                    WriteRow(e.Row);
            };
            table.RowDeleted += (sender, e) =>
            {
                if (!_filling)
                    WriteRow(e.Row);
            };
        }

        private void CheckWritable(DataTable table)
        {
            C1ExpressTable expressTable = ExpressTableOf(table.TableName);
            TableView view = expressTable == null ? null : expressTable.TableView;
            if (view != null && (view.ReadOnly || (view.Table != null && view.Table.ReadOnly)))
                throw new ReadOnlyException("The table " + table.TableName + " is read-only.");
        }

        public override void Fill()
        {
            foreach (C1ExpressTable table in _connection.ExpressTablesArray.Cast<C1ExpressTable>().ToList())
                FillTable(table);
        }

        // Writes the rows whose changes are still pending (an update error a handler dealt with leaves them so).
        public override void Update()
        {
            foreach (DataTable table in Tables)
                foreach (DataRow row in table.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Unchanged).ToList())
                    WriteRow(row);
        }

        protected override void OnListRequested(string tableName)
        {
            DataTable table = Tables[tableName];
            C1ExpressTable expressTable = ExpressTableOf(tableName);
            if (_connection.FillOnRequest && !_connection.Initializing && expressTable != null && (table == null || !table.ExtendedProperties.ContainsKey(FilledKey)))
                FillTable(expressTable);
        }

        internal void FillTable(C1ExpressTable expressTable)
        {
            TableView view = expressTable.TableView;
            DbTable dbTable = view == null ? null : view.Table as DbTable;
            if (dbTable == null || view.Fields.Count == 0)
                return;
            DataTable table = Tables[view.Name];
            if (table == null || !table.Columns.Cast<DataColumn>().Select(c => c.ColumnName).SequenceEqual(view.Fields.Select(f => f.Name)))
            {
                _connection.RefreshDataSet();
                table = Tables[view.Name];
            }
            FillEventArgs e = new FillEventArgs();
            expressTable.OnBeforeFill(e);
            string sql = GenerateSql(expressTable, view, dbTable, e.Filter);
            _filling = true;
            try
            {
                table.Clear();
                if (dbTable.DataAdapter != null)
                    ((DbDataAdapter)dbTable.DataAdapter).Fill(table);
                else
                    using (DbConnection connection = Utilities.OpenConnection(_connection.ConnectionString))
                    using (DbDataAdapter adapter = DbProviderFactories.GetFactory(connection).CreateDataAdapter())
                    {
                        adapter.SelectCommand = Utilities.CreateCommand(connection, sql, ((IExpressTable)expressTable).CommandType);
                        adapter.Fill(table);
                        if (dbTable.DataMode != DataModeEnum.Sql)
                            SeedKey(table, connection, dbTable.DbTableName);
                    }
                table.ExtendedProperties[FilledKey] = true;
            }
            finally
            {
                _filling = false;
            }
            expressTable.OnAfterFill(e);
        }

        // The SELECT of the view's fields from its database table or its SELECT, with the fill's conditions on this view and its sort.
        private static string GenerateSql(C1ExpressTable expressTable, TableView view, DbTable dbTable, FilterConditions filter)
        {
            ExpressGenerateSqlEventArgs e = new ExpressGenerateSqlEventArgs();
            expressTable.OnBeforeGenerateSql(e);
            if (e.Sql == null && ((IExpressTable)expressTable).CommandType == CommandTypeEnum.StoredProcedure)
                e.Sql = dbTable.SelectCommandText;
            else if (e.Sql == null)
            {
                string from = dbTable.DataMode == DataModeEnum.Sql ? "(" + dbTable.SelectCommandText + ") AS q" : "[" + dbTable.DbTableName + "]";
                e.Sql = "SELECT " + string.Join(", ", view.Fields.Select(f => "[" + f.Name + "]")) + " FROM " + from;
                string[] conditions = filter.Where(c => c.TableView == view).Select(c => "(" + c.ConditionText + ")").ToArray();
                if (conditions.Length > 0)
                    e.Sql += " WHERE " + string.Join(" AND ", conditions);
                if (!string.IsNullOrEmpty(view.FillSort))
                    e.Sql += " ORDER BY " + view.FillSort;
            }
            expressTable.OnAfterGenerateSql(e);
            return e.Sql;
        }

        // Writes one added, changed or deleted row to the database (commands made by the provider from the table's key).
        private void WriteRow(DataRow row)
        {
            C1ExpressTable expressTable = ExpressTableOf(row.Table.TableName);
            DbTable dbTable = expressTable == null ? null : expressTable.TableView.Table as DbTable;
            if (dbTable == null)
                return;
            RowUpdateEventArgs e = new RowUpdateEventArgs(row);
            expressTable.OnBeforeUpdateRow(e);
            try
            {
                if (dbTable.DataAdapter != null)
                    ((DbDataAdapter)dbTable.DataAdapter).Update(new[] { row });
                else
                    using (DbConnection connection = Utilities.OpenConnection(_connection.ConnectionString))
                    using (DbDataAdapter adapter = DbProviderFactories.GetFactory(connection).CreateDataAdapter())
                    using (DbCommandBuilder builder = DbProviderFactories.GetFactory(connection).CreateCommandBuilder())
                    {
                        string select = dbTable.DataMode == DataModeEnum.Sql ? dbTable.SelectCommandText
                            : "SELECT " + string.Join(", ", row.Table.Columns.Cast<DataColumn>().Select(c => "[" + c.ColumnName + "]")) + " FROM [" + dbTable.DbTableName + "]";
                        adapter.SelectCommand = Utilities.CreateCommand(connection, select, CommandTypeEnum.Text);
                        builder.DataAdapter = adapter;
                        builder.ConflictOption = ConflictOption.OverwriteChanges;
                        adapter.Update(new[] { row });
                    }
            }
            catch (Exception ex)
            {
                // The row keeps its changes, to be written by Update. Unhandled, the error is also left on the row, where a bound
                // grid shows it, and thrown (a data table drops what its row-change handlers throw).
                if (!expressTable.CallUpdateError(ex))
                {
                    row.RowError = ex.Message;
                    throw;
                }
                return;
            }
            if (row.RowState != DataRowState.Detached)
                row.ClearErrors();
            expressTable.OnAfterUpdateRow(e);
        }
    }
}
