// Stand-in for the C1 data runtime's data set: one DataTable per rowset of a schema data set, filled and updated through ADO.NET.
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data;
using System.Data.Common;
using System.Linq;
using System.Runtime.Serialization;
using C1.Data.SchemaObjects;

namespace C1.Data
{
    [Serializable]
    public partial class C1DataSet : DataSet
    {
        private const string DataSetDefKey = "C1DataSet.DataSetDef";
        private readonly Schema _schema;

        // dataSetName "" gives the schema level: every rowset and relation of the schema.
        public C1DataSet(C1SchemaDef schemaDef, string dataSetName)
        {
            _schema = schemaDef.SerializedSchema;
            if (dataSetName.Length > 0 && _schema.DataSetDefs[dataSetName] == null)
                throw new ArgumentException("The schema has no data set " + dataSetName + ".", "dataSetName");
            ExtendedProperties[DataSetDefKey] = dataSetName;
            if (dataSetName.Length > 0)
                DataSetName = dataSetName;
            RefreshDiagramSession();
        }

        // Used by Clone/GetChanges and by deserialization (remoting).
        private C1DataSet() { }
        protected C1DataSet(SerializationInfo info, StreamingContext context) : base(info, context) { }

        // The schema data set these tables belong to ("" for the schema level).
        internal string DataSetDefName
        {
            get { return (string)ExtendedProperties[DataSetDefKey]; }
        }

        private void AddTable(string name, IEnumerable<Field> fields)
        {
            DataTable table = Tables.Add(name);
            foreach (Field field in fields)
            {
                DataColumn column = table.Columns.Add(field.Name, field.DataType);
                // New rows take the highest key + 1 (Fill starts the counter past the database table's highest key).
                column.AutoIncrement = field.IsKey && (field.DataType == typeof(int) || field.DataType == typeof(short));
                column.AutoIncrementSeed = 1;
            }
        }

        // Builds the tables and relations anew from the data set's definition in the schema as it is now.
        public void RefreshDiagramSession()
        {
            DataSetDef def = _schema.DataSetDefs[DataSetDefName];
            Relations.Clear();
            Tables.Clear();
            if (def == null)
                foreach (Table table in _schema.Tables)
                    AddTable(table.Name, table.Fields);
            else
                foreach (TableView view in def.TableViews)
                    AddTable(view.Name, view.Fields);
            foreach (Relation relation in def == null ? _schema.Relations : def.Relations)
            {
                DataTable parent = Tables[relation.ParentTable], child = Tables[relation.ChildTable];
                if (parent != null && child != null)
                    Relations.Add(new DataRelation(relation.Name,
                        relation.ParentFields.Select(f => parent.Columns[f]).ToArray(),
                        relation.ChildFields.Select(f => child.Columns[f]).ToArray(), false));
            }
        }

        // Loads every table of the data set from its database table or view.
        public virtual void Fill()
        {
            using (DbConnection connection = OpenConnection(_schema))
            {
                foreach (DataTable table in Tables)
                {
                    table.Clear();
                    string dbTableName = DbTableOf(_schema, DataSetDefName, table.TableName).DbTableName;
                    using (DbCommand command = connection.CreateCommand())
                    {
                        command.CommandText = "SELECT " + string.Join(", ", table.Columns.Cast<DataColumn>().Select(c => "[" + c.ColumnName + "]"))
                            + " FROM [" + dbTableName + "]";
                        using (DbDataReader reader = command.ExecuteReader())
                        {
                            object[] values = new object[table.Columns.Count];
                            while (reader.Read())
                            {
                                for (int i = 0; i < values.Length; i++)
                                    values[i] = reader.IsDBNull(i) ? DBNull.Value : Convert.ChangeType(reader.GetValue(i), table.Columns[i].DataType);
                                table.Rows.Add(values);
                            }
                        }
                    }
                    SeedKey(table, connection, dbTableName);
                }
                AcceptChanges();
            }
        }

        // Starts the key counter of the table past the highest key of its database table, rows a fill left out included.
        protected static void SeedKey(DataTable table, DbConnection connection, string dbTableName)
        {
            DataColumn key = table.Columns.Cast<DataColumn>().FirstOrDefault(c => c.AutoIncrement);
            if (key == null)
                return;
            using (DbCommand command = connection.CreateCommand())
            {
                command.CommandText = "SELECT MAX([" + key.ColumnName + "]) FROM [" + dbTableName + "]";
                object highest = command.ExecuteScalar();
                if (!(highest is DBNull))
                    key.AutoIncrementSeed = Convert.ToInt64(highest) + 1;
            }
        }

        // Writes the added, changed and deleted rows back and accepts them.
        public virtual void Update()
        {
            WriteChanges(_schema, this);
            AcceptChanges();
        }

        // Writes the changed rows of data set ds (this data set or its GetChanges()) to the database, by each table's key field.
        internal static void WriteChanges(Schema schema, DataSet ds)
        {
            string dataSetName = ds.ExtendedProperties[DataSetDefKey] as string ?? "";
            using (DbConnection connection = OpenConnection(schema))
            using (DbTransaction transaction = connection.BeginTransaction())
            {
                foreach (DataTable table in ds.Tables)
                {
                    DbTable dbTable = DbTableOf(schema, dataSetName, table.TableName);
                    Field key = dbTable.Fields.Find(f => f.IsKey);
                    if (key == null || !table.Columns.Contains(key.Name))
                        continue;
                    string into = "[" + dbTable.DbTableName + "]";
                    List<DataColumn> columns = table.Columns.Cast<DataColumn>().ToList();
                    foreach (DataRow row in table.Rows)
                    {
                        using (DbCommand command = connection.CreateCommand())
                        {
                            command.Transaction = transaction;
                            switch (row.RowState)
                            {
                                case DataRowState.Added:
                                    command.CommandText = "INSERT INTO " + into + " (" + string.Join(", ", columns.Select(c => "[" + c.ColumnName + "]"))
                                        + ") VALUES (" + string.Join(", ", columns.Select(c => "@p" + c.Ordinal)) + ")";
                                    break;
                                case DataRowState.Modified:
                                    command.CommandText = "UPDATE " + into + " SET " + string.Join(", ", columns.Select(c => "[" + c.ColumnName + "] = @p" + c.Ordinal))
                                        + " WHERE [" + key.Name + "] = @key";
                                    break;
                                case DataRowState.Deleted:
                                    command.CommandText = "DELETE FROM " + into + " WHERE [" + key.Name + "] = @key";
                                    break;
                                default:
                                    continue;
                            }
                            if (row.RowState != DataRowState.Deleted)
                                foreach (DataColumn c in columns)
                                    AddParameter(command, "@p" + c.Ordinal, row[c]);
                            if (row.RowState != DataRowState.Added)
                                AddParameter(command, "@key", row[key.Name, DataRowVersion.Original]);
                            command.ExecuteNonQuery();
                        }
                    }
                }
                transaction.Commit();
            }
        }

        private static void AddParameter(DbCommand command, string name, object value)
        {
            DbParameter parameter = command.CreateParameter();
            parameter.ParameterName = name;
            parameter.Value = value;
            command.Parameters.Add(parameter);
        }

        private static DbTable DbTableOf(Schema schema, string dataSetName, string rowset)
        {
            Table table = dataSetName.Length == 0 ? schema.Tables[rowset] : schema.DataSetDefs[dataSetName].TableViews[rowset].Table;
            return (DbTable)table;
        }

        // The connection the schema names in the configuration file; without that entry, the schema's own.
        private static DbConnection OpenConnection(Schema schema)
        {
            ConnectionStringSettings setting = ConfigurationManager.ConnectionStrings[schema.Connection];
            DbConnection connection = setting != null ? Utilities.CreateConnection(setting.ProviderName, setting.ConnectionString)
                : Utilities.CreateConnection(schema.Provider, schema.ConnectionString);
            connection.Open();
            return connection;
        }
    }
}
