// Stand-in for the report viewer control: shows, as read-only text, the names of the report's sections and under
// them every table of the report's data source (its name, its column names, then one line a row).
using System;
using System.Data;
using System.Text;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : TextBox
    {
        private object reportSource;

        public CrystalReportViewer()
        {
            Multiline = true;
            ReadOnly = true;
            WordWrap = false;
            ScrollBars = ScrollBars.Both;
        }

        public object ReportSource
        {
            get { return reportSource; }
            set
            {
                reportSource = value;
                Text = value == null ? "" : Render((ReportDocument)value);
            }
        }

        private static string Render(ReportDocument report)
        {
            var text = new StringBuilder();
            foreach (Section section in report.ReportDefinition.Sections)
                text.AppendLine(section.Name);
            if (report.DataSource != null)
                foreach (DataTable table in report.DataSource.Tables)
                {
                    text.AppendLine().AppendLine(table.TableName);
                    var line = new string[table.Columns.Count];
                    for (int i = 0; i < line.Length; i++)
                        line[i] = table.Columns[i].ColumnName;
                    text.AppendLine(string.Join("\t", line));
                    foreach (DataRow row in table.Rows)
                    {
                        for (int i = 0; i < line.Length; i++)
                            line[i] = Convert.ToString(row[i]);
                        text.AppendLine(string.Join("\t", line));
                    }
                }
            return text.ToString();
        }
    }
}
