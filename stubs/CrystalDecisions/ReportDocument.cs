// Stand-in for the report engine: a report reads its layout (the names of its sections, one a line) from the
// embedded resource its ResourceName gives, in the assembly of the report's class, and takes a data set as data source.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.IO;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument : Component
    {
        private ReportDefinition definition;

        // Null: a report without a layout (no sections).
        public virtual string ResourceName { get; set; }

        public ReportDefinition ReportDefinition
        {
            get
            {
                if (definition == null)
                    definition = new ReportDefinition(ReadLayout());
                return definition;
            }
        }

        internal DataSet DataSource { get; private set; }

        public void SetDataSource(DataSet dataSet)
        {
            DataSource = dataSet;
        }

        private List<Section> ReadLayout()
        {
            var sections = new List<Section>();
            if (ResourceName == null)
                return sections;
            Stream stream = GetType().Assembly.GetManifestResourceStream(ResourceName);
            if (stream == null)
                throw new InvalidOperationException("Load report failed: no resource " + ResourceName + " in " + GetType().Assembly.GetName().Name + ".");
            using (var reader = new StreamReader(stream))
            {
                string line;
                while ((line = reader.ReadLine()) != null)
                    if (line.Trim().Length > 0)
                        sections.Add(new Section(line.Trim()));
            }
            return sections;
        }
    }

    // A typed report: a ReportDocument whose class names its layout resource.
    public class ReportClass : ReportDocument
    {
    }

    public class ReportDefinition
    {
        internal ReportDefinition(IList<Section> sections)
        {
            Sections = new ReadOnlyCollection<Section>(sections);
        }

        // The report's sections in layout order.
        public ReadOnlyCollection<Section> Sections { get; private set; }
    }

    public class Section
    {
        internal Section(string name)
        {
            Name = name;
        }

        public string Name { get; private set; }
    }
}
