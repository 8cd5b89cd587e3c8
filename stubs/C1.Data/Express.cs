// Stand-in for the C1 data runtime's table-source base and the types the express table takes: events, enums, connection
// strings that name their ADO.NET provider, and the import of a database table's fields.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Data.Common;
using System.Linq;
using System.Windows.Forms;
using C1.Data.SchemaObjects;

namespace C1.Data
{
    // Static: all rows are fetched into memory (the only mode of the stand-in).
    public enum DataAccessModeEnum
    {
        Static
    }

    public enum CommandTypeEnum
    {
        Text,
        StoredProcedure
    }

    // Table: rows of the database table DbTableName; Sql: rows of SelectCommandText.
    public enum DataModeEnum
    {
        Table,
        Sql
    }

    public class C1DataException : Exception
    {
        public C1DataException(string message) : base(message) { }
    }

    public class UpdateErrorEventArgs : EventArgs
    {
        public UpdateErrorEventArgs(Exception exception) { Exception = exception; }
        public Exception Exception { get; private set; }
        // Set by a handler that has dealt with the error: the row keeps its changes and no exception is thrown.
        public bool Handled { get; set; }
    }

    public delegate void ErrorEventHandler(object sender, UpdateErrorEventArgs e);

    public class FillEventArgs : EventArgs
    {
        // The WHERE conditions of the fill.
        public FilterConditions Filter { get; } = new FilterConditions();
    }

    public delegate void FillEventHandler(object sender, FillEventArgs e);

    public class RowUpdateEventArgs : EventArgs
    {
        public RowUpdateEventArgs(DataRow row) { Row = row; }
        public DataRow Row { get; private set; }
    }

    public delegate void RowUpdateEventHandler(object sender, RowUpdateEventArgs e);

    public class ExpressGenerateSqlEventArgs : EventArgs
    {
        // The SELECT of the fill: a BeforeGenerateSql handler may give it, an AfterGenerateSql handler may change it.
        public string Sql { get; set; }
    }

    public delegate void ExpressGenerateSqlEventHandler(object sender, ExpressGenerateSqlEventArgs e);

    // A change of the current row of a table; the express table reads only the table's name.
    public class CurrentRowChangedEventArgs : EventArgs
    {
        public CurrentRowChangedEventArgs(string tableName) { TableName = tableName; }
        public string TableName { get; private set; }
    }

    public delegate void CurrentRowChangedEventHandler(object sender, CurrentRowChangedEventArgs e);

    // Connection strings of the form "Provider=<ADO.NET invariant name>;<the provider's own connection string>".
    public static class Utilities
    {
        // A connection string is custom when it names no provider.
        public static bool IsCustomConnectionString(string connectionString)
        {
            string rest;
            return ProviderOf(connectionString, out rest).Length == 0;
        }

        public static string ProviderOf(string connectionString, out string providerConnectionString)
        {
            DbConnectionStringBuilder builder = new DbConnectionStringBuilder();
            builder.ConnectionString = connectionString ?? "";
            object provider;
            builder.TryGetValue("Provider", out provider);
            builder.Remove("Provider");
            providerConnectionString = builder.ConnectionString;
            return provider as string ?? "";
        }

        // A connection of the provider the string names, not yet open.
        public static DbConnection CreateConnection(string connectionString)
        {
            string rest, provider = ProviderOf(connectionString, out rest);
            if (provider.Length == 0)
                throw new C1DataException("The connection string names no provider (Provider=...).");
            return CreateConnection(provider, rest);
        }

        // A connection of the ADO.NET provider with that invariant name, not yet open.
        internal static DbConnection CreateConnection(string provider, string providerConnectionString)
        {
            DbConnection connection = DbProviderFactories.GetFactory(provider).CreateConnection();
            connection.ConnectionString = providerConnectionString;
            return connection;
        }

        public static DbConnection OpenConnection(string connectionString)
        {
            DbConnection connection = CreateConnection(connectionString);
            connection.Open();
            return connection;
        }

        public static DbCommand CreateCommand(DbConnection connection, string text, CommandTypeEnum type)
        {
            DbCommand command = connection.CreateCommand();
            command.CommandText = text;
            command.CommandType = type == CommandTypeEnum.StoredProcedure ? CommandType.StoredProcedure : CommandType.Text;
            return command;
        }
    }

    public static class DesignTimeHelper
    {
        // Maps the adapter's result table "Table" and its columns onto the table and its fields.
        public static void UpdateAdapterTableMappings(IDbDataAdapter adapter, DbTable table)
        {
            if (adapter.TableMappings.Contains("Table"))
                adapter.TableMappings.RemoveAt("Table");
            adapter.TableMappings.Add(new DataTableMapping("Table", table.Name,
                table.Fields.Select(f => new DataColumnMapping(f.Name, f.Name)).ToArray()));
        }
    }

    // Reads the fields (names, types, key) of database tables.
    public class SchemaImporter
    {
        // The stand-in reads every database the same way, whatever schema or connection type it imports for.
        public SchemaImporter(Schema schema, ConnectionTypeEnum connectionType) { }

        // The tables read by Open; a name that is no table of the database is left out.
        public NamedList<DbTable> Tables { get; } = new NamedList<DbTable>(t => t.Name);

        // Reads the tables named in keepSourceTables (the express table never asks for all tables).
        public void Open(string connectionString, bool allTables, ArrayList keepSourceTables)
        {
            using (DbConnection connection = Utilities.OpenConnection(connectionString))
            {
                foreach (string name in keepSourceTables)
                {
                    DbTable table = new DbTable { Name = name, DbTableName = name };
                    try
                    {
                        table.Fields.AddRange(ReadFields(Utilities.CreateCommand(connection, "SELECT * FROM [" + name + "] WHERE 1 = 0", CommandTypeEnum.Text)));
                    }
                    catch (DbException)
                    {
                        continue;
                    }
                    Tables.Add(table);
                }
            }
        }

        // The fields of the rows the command gives (not the key columns a provider adds to describe them).
        public static List<Field> ReadFields(DbCommand command)
        {
            using (command)
            using (DbDataReader reader = command.ExecuteReader(CommandBehavior.KeyInfo | CommandBehavior.SchemaOnly))
                return reader.GetSchemaTable().Rows.Cast<DataRow>()
                    .Where(c => !(c.Table.Columns.Contains("IsHidden") && c["IsHidden"] as bool? == true))
                    .Select(c => new Field((string)c["ColumnName"], (Type)c["DataType"], c["IsKey"] as bool? == true)).ToList();
        }
    }

    public class BaseDataSourceComponent : Component
    {
        // The arguments of a change of the current row of table `tableName`.
        public static CurrentRowChangedEventArgs GetCurrentRowChangedEventArgs(bool forPosChanged, ListChangedType changeType, int changeRowNo,
            CurrencyManager currencyManager, string tableName, string viewName, string dataMember)
        {
            return new CurrentRowChangedEventArgs(tableName);
        }
    }

    // A component that hands bound controls the rows of one table of a C1DataSet (the table named DiagramEntityName).
    // Its fields get no initializers: a derived component may be made without running its constructors.
    public abstract class BaseDataTableSource : BaseDataSourceComponent, IListSource
    {
        private string _sort;
        private int _initCount;
        protected ErrorEventHandler UpdateErrorEventField;

        public event ErrorEventHandler UpdateError
        {
            add { UpdateErrorEventField += value; }
            remove { UpdateErrorEventField -= value; }
        }

        public abstract void ShowAboutBox();

        protected internal string DiagramEntityName { get; set; }

        protected internal C1DataSet DataSet { get; set; }

        // The currency manager of the controls bound to this source; none is handed to the stand-in's sources.
        public CurrencyManager CurrencyManager { get; }

        // Overridden by the express table; the stand-in tracks no navigation.
        protected virtual bool TraceDataSetNavigation
        {
            get { return false; }
        }

        protected abstract CurrentRowChangedEventArgs GetCurrentRowChangedEventArgs(bool forPosChanged, ListChangedType changeType, int changeRowNo, string dataMember);

        // Called by the express table when its data set reports a change of the current row, which the stand-in never does.
        protected void OnCurrentRowChanged(CurrentRowChangedEventArgs e) { }

        protected abstract void OnGetChildRows(C1DataRow row, ref ArrayList list, string relationName);

        protected abstract C1DataRow OnGetParentRow(C1DataRow row, string relationName);

        // Raises UpdateError; true when a handler has dealt with the error.
        protected bool OnUpdateError(Exception e)
        {
            UpdateErrorEventArgs args = new UpdateErrorEventArgs(e);
            UpdateErrorEventField?.Invoke(this, args);
            return args.Handled;
        }

        // The sort of the rows handed to bound controls.
        protected void SetSort(string sort)
        {
            _sort = sort;
        }

        protected void InitBegin()
        {
            _initCount++;
        }

        // The structure is refreshed when the outermost initialization ends.
        protected void InitEnd()
        {
            if (--_initCount <= 0)
            {
                _initCount = 0;
                RefreshStructure();
            }
        }

        // Overridden by the express table; the source looks its table up each time it is asked for the rows.
        protected virtual void RefreshStructure() { }

        bool IListSource.ContainsListCollection
        {
            get { return false; }
        }

        // The rows of the table, as the table view lets bound controls change them.
        IList IListSource.GetList()
        {
            if (DataSet == null)
                return new DataView();
            DataSet.OnListRequested(DiagramEntityName);
            DataTable table = DataSet.Tables[DiagramEntityName];
            if (table == null)
                return new DataView();
            TableView view = DataSet.TableViewOf(DiagramEntityName);
            bool readOnly = view != null && (view.ReadOnly || view.UserReadOnly);
            return new DataView(table)
            {
                Sort = _sort ?? "",
                AllowEdit = !readOnly,
                AllowNew = !readOnly && (view == null || view.AllowAddNew),
                AllowDelete = !readOnly && (view == null || view.AllowDelete)
            };
        }
    }

    public partial class C1DataSet
    {
        // The express table listens for changes of the current row; the stand-in tracks no navigation and raises none.
        public event CurrentRowChangedEventHandler CurrentRowChanged { add { } remove { } }

        internal TableView TableViewOf(string name)
        {
            DataSetDef def = _schema.DataSetDefs[DataSetDefName];
            return def == null ? null : def.TableViews[name];
        }

        // A table source asks for the rows of a table; a data set that fills on request fills it here.
        protected internal virtual void OnListRequested(string tableName) { }

        // Called by the express table after the tables changed; its sources look their tables up when asked, so none needs binding.
        public void AttachDataTableSources() { }
    }
}
