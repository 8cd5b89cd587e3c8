// Stand-in for the express connection: the schema and data set its express tables share, and the database
// (named with its ADO.NET provider: "Provider=...;...") they are filled from and written back to.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data.Common;
using C1.Data.SchemaObjects;

namespace C1.Data.Express
{
    public class C1ExpressConnection : Component, ISupportInitialize
    {
        private readonly Schema _schema = new Schema();
        private readonly ExpressDataSet _dataSet;
        private readonly ArrayList _expressTables = new ArrayList();

        // owner: the table this connection is the inline connection of.
        internal C1ExpressConnection(string connectionString, C1ExpressTable owner)
        {
            ConnectionString = connectionString ?? "";
            FillOnRequest = true;
            _schema.DataSetDefs.Add(new DataSetDef { Name = ExpressDataSet.DefName });
            _dataSet = new ExpressDataSet(this);
        }

        public Schema Schema
        {
            get { return _schema; }
        }

        public C1DataSet DataSet
        {
            get { return _dataSet; }
        }

        public string ConnectionString { get; set; }
        public ConnectionTypeEnum ConnectionType { get; set; }
        // Tables fill when a bound control first asks for their rows.
        public bool FillOnRequest { get; set; }

        internal ArrayList ExpressTablesArray
        {
            get { return _expressTables; }
        }

        internal bool Initializing { get; private set; }
        internal bool Force64MismatchProcessed { get; private set; }

        // Registers the table and gives it a view of its own in the connection's diagram.
        internal void AddExpressTable(C1ExpressTable table)
        {
            _expressTables.Add(table);
            NamedList<TableView> views = _schema.DataSetDefs[0].TableViews;
            string name = table.TableViewName;
            bool usedByOther = false;
            foreach (C1ExpressTable other in _expressTables)
                usedByOther |= other != table && other.TableViewName == name;
            if (views[name] != null && !usedByOther)
                return;
            name = Schema.GetUniqueName(views, name + "_", name, null);
            table.SetDiagramEntityName(name);
            views.Add(new TableView(_schema.DataSetDefs[0], null) { Name = name });
        }

        internal void RemoveExpressTable(C1ExpressTable table)
        {
            TableView view = table.TableView;
            if (view != null)
                _schema.DataSetDefs[0].TableViews.Remove(view);
            _expressTables.Remove(table);
        }

        // Rebuilds the data set's tables from the table views.
        internal void RefreshDataSet()
        {
            _dataSet.RefreshDiagramSession();
        }

        internal void GetChildRows(C1DataRow row, ref ArrayList list, string relationName)
        {
            if (list == null)
                list = new ArrayList();
            list.AddRange(row.GetChildRows(relationName));
        }

        internal C1DataRow GetParentRow(C1DataRow row, string relationName)
        {
            return row.GetParentRow(relationName);
        }

        public void BeginInit()
        {
            Initializing = true;
        }

        public void EndInit()
        {
            Initializing = false;
        }

        // Runs once every table of a loaded schema has ended its initialization. The stand-in reaches each database through
        // one ADO.NET provider, so there is no 32/64-bit provider mismatch to settle; the data set is built from the schema.
        internal void ProcessForce64Mismatch()
        {
            Force64MismatchProcessed = true;
            RefreshDataSet();
        }

        public int ConnectionTimeout
        {
            get { return FromConnection(c => c.ConnectionTimeout, 0); }
        }

        public string Database
        {
            get { return FromConnection(c => c.Database, ""); }
        }

        // An unopened connection of some providers (SQLite) reports none: then the one its connection string names.
        public string DataSource
        {
            get
            {
                return FromConnection(c =>
                {
                    object named;
                    return string.IsNullOrEmpty(c.DataSource) && new DbConnectionStringBuilder { ConnectionString = c.ConnectionString }.TryGetValue("Data Source", out named)
                        ? (string)named : c.DataSource;
                }, "");
            }
        }

        public string Provider
        {
            get { string rest; return Utilities.ProviderOf(ConnectionString, out rest); }
        }

        // A value of an unopened connection of the provider; `none` when the connection string names no provider.
        private T FromConnection<T>(Func<DbConnection, T> get, T none)
        {
            if (Utilities.IsCustomConnectionString(ConnectionString))
                return none;
            using (DbConnection connection = Utilities.CreateConnection(ConnectionString))
                return get(connection);
        }

        public string SerializedSchemaXML
        {
            get { return _schema.ToXml(); }
            set { SerializedSchema = Schema.FromXml(value); }
        }

        // Takes the tables, relations and first data set of a loaded schema.
        public Schema SerializedSchema
        {
            set
            {
                _schema.Tables.Clear();
                _schema.Tables.AddRange(value.Tables);
                _schema.Relations.Clear();
                _schema.Relations.AddRange(value.Relations);
                DataSetDef def = value.DataSetDefs.Count > 0 ? value.DataSetDefs[0] : new DataSetDef();
                def.Name = ExpressDataSet.DefName;
                _schema.DataSetDefs.Clear();
                _schema.DataSetDefs.Add(def);
                RefreshDataSet();
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
                _dataSet.Dispose();
            base.Dispose(disposing);
        }
    }
}
