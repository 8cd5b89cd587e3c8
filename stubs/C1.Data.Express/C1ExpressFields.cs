// Stand-in for the express table's field collection, its fields, the views over express tables and the interface
// the express engine reads a table's connection through.
using System.Collections;
using System.ComponentModel;
using C1.Data.SchemaObjects;

namespace C1.Data.Express
{
    // The fields of an express table: the fields of its table view, in order.
    public class C1ExpressFieldCollection : CollectionBase
    {
        internal C1ExpressFieldCollection(C1ExpressTable owner) { }

        public C1ExpressField this[int index]
        {
            get { return (C1ExpressField)InnerList[index]; }
        }

        internal void AddInternal(C1ExpressField field)
        {
            InnerList.Add(field);
        }

        internal void ClearInternal()
        {
            InnerList.Clear();
        }

        internal void RemoveAtInternal(int index)
        {
            InnerList.RemoveAt(index);
        }
    }

    public class C1ExpressField
    {
        // Adds itself to the owner's fields.
        internal C1ExpressField(C1ExpressTable owner)
        {
            owner.Fields.AddInternal(this);
        }

        internal Field Field { get; private set; }

        public string Name
        {
            get { return Field.Name; }
        }

        internal void SetTableViewField(Field field)
        {
            Field = field;
        }
    }

    // A component that shows an express table; a table being removed at design time detaches the listed views on it.
    // Nothing in the project makes views, so the list stays empty.
    public class C1ExpressView : Component
    {
        internal static ArrayList _expressTableViews;

        public C1ExpressTable ExpressTable { get; private set; }

        public void SetExpressTable(C1ExpressTable table)
        {
            ExpressTable = table;
        }
    }

    // What the express engine reads of a table.
    internal interface IExpressTable
    {
        string InternalConnectionString { get; }
        ConnectionTypeEnum ConnectionType { get; }
        CommandTypeEnum CommandType { get; }
    }
}
