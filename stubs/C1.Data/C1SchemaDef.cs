// Stand-in for the C1 data runtime's schema component: holds the schema a data library reads from its resources.
using System;
using System.ComponentModel;
using System.Resources;
using C1.Data.SchemaObjects;

namespace C1.Data
{
    // Which generated code a data library asked for; the stand-in generates nothing and only keeps the value.
    [Flags]
    public enum DataObjectsAssemblyFlags
    {
        DictionaryObjects = 1,
        DataObjects = 2,
        VBDataObjects = 4,
        TableFillAllMethods = 8,
        Datasets = 16,
        Design = 32,
        SchemaOnly = 64,
        SchemaView = 128,
        UseAnnotatedObject = 256,
        UseStronglyTypedValueAccess = 512,
        WinForms = 1024,
        SerializedSchema = 2048,
        All = 4095
    }

    public partial class C1SchemaDef : Component, ISupportInitialize
    {
        public Design.DataLibraryOptions DataLibraryOptions { get; set; }
        public DataObjectsAssemblyFlags DataObjectsAssemblyFlags { get; set; }
        public Schema SerializedSchema { get; set; }

        // Reads the schema from the string resource "<name>.SerializedSchemaXML".
        public Schema GetSchemaFromResources2(ResourceManager resources, string name, object owner)
        {
            string xml = resources.GetString(name + ".SerializedSchemaXML");
            if (xml == null)
                throw new MissingManifestResourceException("No resource " + name + ".SerializedSchemaXML.");
            return Schema.FromXml(xml);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace C1.Data.Design
{
    // Options of the data library designer; nothing at run time reads them.
    [Serializable]
    public class DataLibraryOptions { }
}
