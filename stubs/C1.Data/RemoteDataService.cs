// Stand-in for the C1 data runtime's remote service: serves the data sets of the schema in the derived class's assembly (.NET Remoting).
using System;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Reflection;

namespace C1.Data
{
    public partial class RemoteDataService : MarshalByRefObject
    {
        private C1SchemaDef _schemaDef;

        public C1DataSet Fill(string dataSetName)
        {
            C1DataSet ds = new C1DataSet(SchemaDef, dataSetName);
            ds.Fill();
            return ds;
        }

        // Writes the changes (a data set's GetChanges()) back to the database.
        public void Update(DataSet changes)
        {
            C1DataSet.WriteChanges(SchemaDef.SerializedSchema, changes);
        }

        // The schema of the data library: the C1SchemaDef field of the component class in the derived class's assembly.
        private C1SchemaDef SchemaDef
        {
            get
            {
                if (_schemaDef == null)
                {
                    const BindingFlags instance = BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic;
                    Type component = GetType().Assembly.GetTypes().First(t => typeof(Component).IsAssignableFrom(t)
                        && t.GetFields(instance).Any(f => f.FieldType == typeof(C1SchemaDef)));
                    object library = Activator.CreateInstance(component);
                    _schemaDef = (C1SchemaDef)component.GetFields(instance).First(f => f.FieldType == typeof(C1SchemaDef)).GetValue(library);
                }
                return _schemaDef;
            }
        }
    }
}
