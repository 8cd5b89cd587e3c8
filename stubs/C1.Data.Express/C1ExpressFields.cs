// Stand-in for the express table's field collection, its fields, the views over express tables and the interface
// the express engine reads a table's connection through.
using System;
using System.Collections;
using System.ComponentModel;
using C1.Data.SchemaObjects;

namespace C1.Data.Express
{
    // The fields of an express table: the fields of its table view, in order.
    public class C1ExpressFieldCollection : CollectionBase
    {
        private readonly C1ExpressTable _owner;

        internal C1ExpressFieldCollection(C1ExpressTable owner)
        {
            _owner = owner;
        }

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

        // A field the caller removes is no longer filled.
        protected override void OnRemoveComplete(int index, object value)
        {
            if (_owner.TableView != null)
                _owner.TableView.Fields.Remove(((C1ExpressField)value).Field);
        }

        protected override void OnClearComplete()
        {
            if (_owner.TableView != null)
                _owner.TableView.Fields.Clear();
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

        public Type DataType
        {
            get { return Field.DataType; }
        }

        internal void SetTableViewField(Field field)
        {
            Field = field;
        }
    }

    // A component that shows an express table; every view is listed so that a table being removed can detach the views on it.
    public class C1ExpressView : Component
    {
        internal static ArrayList _expressTableViews;

        public C1ExpressView()
        {
            lock (typeof(C1ExpressTable))
            {
                if (_expressTableViews == null)
                    _expressTableViews = new ArrayList();
                _expressTableViews.Add(this);
            }
        }

        public C1ExpressTable ExpressTable { get; private set; }

        public void SetExpressTable(C1ExpressTable table)
        {
            ExpressTable = table;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing)
                lock (typeof(C1ExpressTable))
                    _expressTableViews.Remove(this);
            base.Dispose(disposing);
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
