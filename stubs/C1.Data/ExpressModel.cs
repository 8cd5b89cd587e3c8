// Stand-in for the C1 data runtime's schema object model, the part the express table uses: table views with fill and edit
// settings, tables filled by a SELECT, fill conditions, unique view names, and the schema as XML.
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Xml;
using System.Xml.Linq;

namespace C1.Data.SchemaObjects
{
    // How a connection reaches its database; the stand-in reaches every database through the ADO.NET provider its connection string names.
    public enum ConnectionTypeEnum
    {
        RDAC
    }

    public partial class Schema
    {
        // Set when the schema changes after it was loaded.
        public bool IsModified { get; set; }

        // `name` when no view but `exclude` has it, else `prefix` followed by the first free number.
        public static string GetUniqueName(NamedList<TableView> views, string prefix, string name, TableView exclude)
        {
            Func<string, bool> taken = n => views.Any(v => v != exclude && v.Name == n);
            if (!taken(name))
                return name;
            int i = 1;
            while (taken(prefix + i))
                i++;
            return prefix + i;
        }

        // The schema in the XML that FromXml reads; a table filled by a SELECT keeps its text in the attribute "select".
        public string ToXml()
        {
            Func<Relation, XElement> relation = r => new XElement("Relation", new XAttribute("name", r.Name), new XAttribute("parent", r.ParentTable),
                new XAttribute("child", r.ChildTable), new XAttribute("parentFields", string.Join(",", r.ParentFields)), new XAttribute("childFields", string.Join(",", r.ChildFields)));
            XElement root = new XElement("Schema", new XAttribute("connection", Connection ?? ""), new XAttribute("provider", Provider ?? ""),
                new XAttribute("connectionString", ConnectionString ?? ""),
                Tables.OfType<DbTable>().Select(t => new XElement("Table", new XAttribute("name", t.Name), new XAttribute("dbTable", t.DbTableName ?? ""),
                    t.DataMode == DataModeEnum.Sql ? new XAttribute("select", t.SelectCommandText) : null,
                    t.Fields.Select(f => new XElement("Field", new XAttribute("name", f.Name), new XAttribute("type", Field.NameOf(f.DataType)),
                        f.IsKey ? new XAttribute("key", "true") : null)))),
                Relations.Select(relation),
                DataSetDefs.Select(d => new XElement("DataSet", new XAttribute("name", d.Name ?? ""),
                    d.TableViews.Where(v => v.Table != null).Select(v => new XElement("TableView", new XAttribute("name", v.Name), new XAttribute("table", v.Table.Name),
                        v.Fields.Select(f => new XElement("Field", new XAttribute("name", f.Name))))),
                    d.Relations.Select(relation))));
            return root.ToString();
        }
    }

    public partial class Field
    {
        internal static string NameOf(Type type)
        {
            string[] names = { "int", "short", "double", "float", "decimal", "bool", "DateTime", "string", "byte[]" };
            string name = names.FirstOrDefault(n => TypeOf(n) == type);
            if (name == null)
                throw new XmlException("No schema type for " + type + ".");
            return name;
        }
    }

    public partial class Table
    {
        // Rows of a read-only table are not written back.
        public bool ReadOnly { get; set; }
    }

    public partial class DbTable
    {
        // Sql: the rows come from SelectCommandText instead of the database table DbTableName.
        public DataModeEnum DataMode { get; set; }
        public string SelectCommandText { get; set; } = "";
        // The caller's adapter that fills and updates a table of mode Sql; null: the connection's provider does it.
        public IDbDataAdapter DataAdapter { get; set; }
    }

    // A table made of the table views of its own diagram.
    public partial class CompositeTable : Table
    {
        public Diagram CompositeTableDef { get; set; }
    }

    public partial class TableView
    {
        public string TableName
        {
            get { return Table == null ? "" : Table.Name; }
        }

        public DataAccessModeEnum DataAccessMode { get; set; }
        // ReadOnly: no row changes at all; UserReadOnly, AllowAddNew, AllowDelete: what bound controls may do.
        public bool ReadOnly { get; set; }
        public bool UserReadOnly { get; set; }
        public bool AllowAddNew { get; set; } = true;
        public bool AllowDelete { get; set; } = true;
        // ORDER BY text of the fill.
        public string FillSort { get; set; } = "";
    }

    // A WHERE condition of a fill, on one table view.
    public partial class FilterCondition
    {
        public FilterCondition(TableView tableView, string conditionText)
        {
            TableView = tableView;
            ConditionText = conditionText;
        }

        public TableView TableView { get; private set; }
        public string ConditionText { get; private set; }
    }

    public partial class FilterConditions : List<FilterCondition>
    {
    }
}
