// Stand-in for the express engine's schema services: the table views, database tables and SELECT tables of express tables.
using System;
using System.Collections.Generic;
using System.Data.Common;
using System.Linq;
using System.Text.RegularExpressions;
using C1.Data.SchemaObjects;

namespace C1.Data.Express.InternalImpl
{
    internal static class C1ExpressServices
    {
        internal static string DefaultTableName = "Table";

        // Binds the table's view to `table` (null: keeps its table) and keeps the view fields its table still has.
        internal static void RefreshTableView(C1ExpressTable expressTable, Table table)
        {
            TableView view = expressTable.TableView;
            if (table != null)
            {
                view.Table = table;
                expressTable.SchemaTableName = table.Name;
            }
            CopyTableView(view, view);
        }

        // Gives the table's view every field of its table.
        internal static void RetrieveFields(C1ExpressTable expressTable)
        {
            TableView view = expressTable.TableView;
            view.Fields.Clear();
            if (view.Table != null)
                view.Fields.AddRange(view.Table.Fields);
        }

        // Drops the tables and relations no table view uses.
        internal static void RemoveUnusedSchemaElements(C1ExpressConnection connection)
        {
            Schema schema = connection.Schema;
            List<TableView> views = schema.DataSetDefs.SelectMany(d => d.TableViews).ToList();
            schema.Tables.RemoveAll(t => !views.Any(v => v.Table == t));
            schema.Relations.RemoveAll(r => schema.Tables[r.ParentTable] == null || schema.Tables[r.ChildTable] == null);
        }

        internal static string MakeValidTableName(string name)
        {
            name = Regex.Replace(name ?? "", @"\W", "_");
            return name.Length == 0 ? DefaultTableName : name;
        }

        // The SELECT table of the express table (made when its view has none); with retrieveFields, its fields are read
        // from the database by running its command for the result's columns only.
        internal static DbTable RefreshSqlTable(C1ExpressTable expressTable, string sql, bool retrieveFields)
        {
            Schema schema = expressTable.ExpressConnection.Schema;
            DbTable table = expressTable.TableView == null ? null : expressTable.TableView.Table as DbTable;
            if (table == null || table.DataMode != DataModeEnum.Sql)
            {
                string name = "SqlTable";
                for (int i = 1; schema.Tables[name] != null; i++)
                    name = "SqlTable_" + i;
                table = new DbTable { Name = name, DataMode = DataModeEnum.Sql };
                schema.Tables.Add(table);
            }
            if (sql != null)
                table.SelectCommandText = sql;
            if (retrieveFields)
            {
                IExpressTable express = expressTable;
                using (DbConnection connection = Utilities.OpenConnection(express.InternalConnectionString))
                {
                    List<Field> fields = SchemaImporter.ReadFields(Utilities.CreateCommand(connection, table.SelectCommandText, express.CommandType));
                    table.Fields.Clear();
                    table.Fields.AddRange(fields);
                }
            }
            return table;
        }

        internal static DbTable RefreshSimpleTable(Schema schema, SchemaImporter importer, string name)
        {
            return RefreshSimpleTable(schema, importer, name, null);
        }

        // Puts the imported database table `name` into the schema (null when it was not imported) and binds `view` to it.
        internal static DbTable RefreshSimpleTable(Schema schema, SchemaImporter importer, string name, TableView view)
        {
            DbTable imported = importer.Tables[name];
            if (imported == null)
                return null;
            DbTable table = schema.Tables[name] as DbTable;
            if (table == null || table.DataMode != DataModeEnum.Table)
            {
                table = imported;
                schema.Tables.Add(table);
            }
            else if (table != imported)
            {
                table.Fields.Clear();
                table.Fields.AddRange(imported.Fields);
            }
            if (view != null)
                view.Table = table;
            return table;
        }

        // A copy of a database table in another schema (the one already there by that name is overwritten).
        internal static Table CopyTable(Table table, Schema schema)
        {
            DbTable source = table as DbTable;
            if (source == null)
                throw new NotSupportedException("Only database and SELECT tables are copied between connections.");
            DbTable copy = schema.Tables[source.Name] as DbTable;
            if (copy == null)
            {
                copy = new DbTable { Name = source.Name };
                schema.Tables.Add(copy);
            }
            copy.DbTableName = source.DbTableName;
            copy.DataMode = source.DataMode;
            copy.SelectCommandText = source.SelectCommandText;
            copy.DataAdapter = source.DataAdapter;
            copy.ReadOnly = source.ReadOnly;
            copy.Fields.Clear();
            copy.Fields.AddRange(source.Fields.Select(f => new Field(f.Name, f.DataType, f.IsKey)));
            return copy;
        }

        internal static void CopyTableView(TableView from, TableView to)
        {
            CopyTableView(from, to, from.Table);
        }

        // Gives `to` the settings and fields of `from`, over `table`.
        internal static void CopyTableView(TableView from, TableView to, Table table)
        {
            to.Table = table;
            to.DataAccessMode = from.DataAccessMode;
            to.ReadOnly = from.ReadOnly;
            to.UserReadOnly = from.UserReadOnly;
            to.AllowAddNew = from.AllowAddNew;
            to.AllowDelete = from.AllowDelete;
            to.FillSort = from.FillSort;
            List<Field> fields = table == null ? new List<Field>()
                : from.Fields.Select(f => table.Fields[f.Name]).Where(f => f != null).ToList();
            to.Fields.Clear();
            to.Fields.AddRange(fields);
        }
    }
}
