// Stand-in for the C1 data runtime's schema object model: rowsets, fields, relations and data sets read from a plain XML text.
using System;
using System.Collections.Generic;
using System.Xml;

namespace C1.Data.SchemaObjects
{
    // A list of schema objects that is also indexed by name (null when absent).
    public partial class NamedList<T> : List<T> where T : class
    {
        private readonly Func<T, string> _name;
        public NamedList(Func<T, string> name) { _name = name; }
        public T this[string name] { get { return Find(x => _name(x) == name); } }
    }

    public partial class Schema
    {
        public string Connection { get; set; }
        public string Provider { get; set; }
        public string ConnectionString { get; set; }
        public NamedList<Table> Tables { get; } = new NamedList<Table>(t => t.Name);
        public NamedList<Relation> Relations { get; } = new NamedList<Relation>(r => r.Name);
        public NamedList<DataSetDef> DataSetDefs { get; } = new NamedList<DataSetDef>(d => d.Name);

        public static Schema FromXml(string xml)
        {
            XmlDocument doc = new XmlDocument();
            doc.LoadXml(xml);
            XmlElement root = doc.DocumentElement;
            Schema schema = new Schema
            {
                Connection = root.GetAttribute("connection"),
                Provider = root.GetAttribute("provider"),
                ConnectionString = root.GetAttribute("connectionString")
            };
            foreach (XmlElement t in root.SelectNodes("Table"))
            {
                DbTable table = new DbTable { Name = t.GetAttribute("name"), DbTableName = t.GetAttribute("dbTable") };
                // A table filled by a SELECT (written by ToXml) keeps its text in the attribute "select".
                if (t.HasAttribute("select"))
                {
                    table.SelectCommandText = t.GetAttribute("select");
                    table.DataMode = DataModeEnum.Sql;
                }
                foreach (XmlElement f in t.SelectNodes("Field"))
                    table.Fields.Add(new Field(f.GetAttribute("name"), Field.TypeOf(f.GetAttribute("type")), f.GetAttribute("key") == "true"));
                schema.Tables.Add(table);
            }
            foreach (XmlElement r in root.SelectNodes("Relation"))
                schema.Relations.Add(Relation.FromXml(r));
            foreach (XmlElement d in root.SelectNodes("DataSet"))
            {
                DataSetDef def = new DataSetDef { Name = d.GetAttribute("name") };
                foreach (XmlElement v in d.SelectNodes("TableView"))
                {
                    Table table = schema.Tables[v.GetAttribute("table")];
                    if (table == null)
                        throw new XmlException("Table view " + v.GetAttribute("name") + " names no table of the schema.");
                    TableView view = new TableView(def, table) { Name = v.GetAttribute("name") };
                    foreach (XmlElement f in v.SelectNodes("Field"))
                    {
                        Field field = table.Fields[f.GetAttribute("name")];
                        if (field == null)
                            throw new XmlException("Table view " + view.Name + " names no field " + f.GetAttribute("name") + ".");
                        view.Fields.Add(field);
                    }
                    def.TableViews.Add(view);
                }
                foreach (XmlElement r in d.SelectNodes("Relation"))
                    def.Relations.Add(Relation.FromXml(r));
                schema.DataSetDefs.Add(def);
            }
            return schema;
        }
    }

    public partial class Table
    {
        public string Name { get; set; }
        public NamedList<Field> Fields { get; } = new NamedList<Field>(f => f.Name);
    }

    // A rowset stored in a database table or view.
    public partial class DbTable : Table
    {
        public string DbTableName { get; set; }
    }

    public partial class Field
    {
        public Field(string name, Type dataType, bool isKey)
        {
            Name = name;
            DataType = dataType;
            IsKey = isKey;
        }

        public string Name { get; set; }
        public Type DataType { get; set; }
        public bool IsKey { get; set; }

        internal static Type TypeOf(string name)
        {
            switch (name)
            {
                case "int": return typeof(int);
                case "short": return typeof(short);
                case "double": return typeof(double);
                case "float": return typeof(float);
                case "decimal": return typeof(decimal);
                case "bool": return typeof(bool);
                case "DateTime": return typeof(DateTime);
                case "string": return typeof(string);
                case "byte[]": return typeof(byte[]);
                default: throw new XmlException("Unknown field type " + name + ".");
            }
        }
    }

    public partial class Relation
    {
        public string Name { get; set; }
        public string ParentTable { get; set; }
        public string ChildTable { get; set; }
        public string[] ParentFields { get; set; }
        public string[] ChildFields { get; set; }

        internal static Relation FromXml(XmlElement r)
        {
            return new Relation
            {
                Name = r.GetAttribute("name"),
                ParentTable = r.GetAttribute("parent"),
                ChildTable = r.GetAttribute("child"),
                ParentFields = Array.ConvertAll(r.GetAttribute("parentFields").Split(','), f => f.Trim()),
                ChildFields = Array.ConvertAll(r.GetAttribute("childFields").Split(','), f => f.Trim())
            };
        }
    }

    public partial class Diagram
    {
        public string Name { get; set; }
        public NamedList<TableView> TableViews { get; } = new NamedList<TableView>(v => v.Name);
        public NamedList<Relation> Relations { get; } = new NamedList<Relation>(r => r.Name);
    }

    // A data set of the schema: the table views and relations it fills.
    public partial class DataSetDef : Diagram { }

    public partial class TableView
    {
        public TableView(Diagram diagram, Table table)
        {
            Diagram = diagram;
            Table = table;
        }

        public string Name { get; set; }
        public Diagram Diagram { get; private set; }
        public Table Table { get; set; }
        public NamedList<Field> Fields { get; } = new NamedList<Field>(f => f.Name);
    }
}
