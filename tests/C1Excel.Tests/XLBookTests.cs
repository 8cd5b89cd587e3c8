using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.Serialization;
using C1.C1Excel;
using ExcelDataReader;
using Xunit;

namespace C1Excel.Tests
{
    public class XLBookTests : IDisposable
    {
        readonly List<string> _files = new List<string>();

        // A book made as its constructor makes it once the licence check has passed (the check itself never passes).
        static C1XLBook NewBook()
        {
            C1XLBook book = (C1XLBook)FormatterServices.GetUninitializedObject(typeof(C1XLBook));
            book.Clear();
            typeof(C1XLBook).GetField("_keepFormulas", BindingFlags.NonPublic | BindingFlags.Instance).SetValue(book, true);
            return book;
        }

        string TempFile()
        {
            string file = Path.Combine(Path.GetTempPath(), "c1excel-" + Guid.NewGuid().ToString("N") + ".xls");
            _files.Add(file);
            return file;
        }

        public void Dispose()
        {
            foreach (string file in _files)
                File.Delete(file);
        }

        // A book with a second sheet holding values of each kind, a merged range, widths, a frozen row and grid lines to print.
        static C1XLBook SampleBook()
        {
            C1XLBook book = NewBook();
            XLSheet sheet = book.Sheets.Add("Data");
            sheet[0, 0].Value = "Name";
            sheet[0, 1].Value = 12.5;
            sheet[1, 0].Value = "Grüße ✓";
            sheet[1, 1].Value = 42;
            sheet[2, 0].Value = true;
            sheet[2, 1].Value = new DateTime(2006, 3, 14, 9, 30, 0);
            sheet[2, 1].Style = new XLStyle(book) { Format = "yyyy-mm-dd hh:mm" };
            sheet.MergedCells.Add(new XLCellRange(3, 4, 0, 1));
            sheet.Columns[0].Width = 3000;
            sheet.Columns[1].Visible = false;
            sheet.Rows.Frozen = 1;
            sheet.PrintSettings.PrintGridlines = true;
            book.Sheets.SelectedIndex = 1;
            return book;
        }

        [Fact]
        public void Constructor_WithoutLicence_Throws()
        {
            Assert.Throws<LicenseException>(() => new C1XLBook());
        }

        [Fact]
        public void SavedBook_LoadsWithSameValuesNamesAndSettings()
        {
            C1XLBook saved = SampleBook();
            string file = TempFile();
            saved.Save(file);

            C1XLBook book = NewBook();
            book.Load(file);
            Assert.Equal(2, book.Sheets.Count);
            Assert.Equal("Sheet1", book.Sheets[0].Name);
            Assert.Equal(1, book.Sheets.SelectedIndex);
            XLSheet sheet = book.Sheets["Data"];
            Assert.Equal("Name", sheet[0, 0].Value);
            Assert.Equal(12.5, sheet[0, 1].Value);
            Assert.Equal("Grüße ✓", sheet[1, 0].Value);
            Assert.Equal(42.0, sheet[1, 1].Value);
            Assert.Equal(true, sheet[2, 0].Value);
            Assert.Equal(new DateTime(2006, 3, 14, 9, 30, 0), sheet[2, 1].Value);
            Assert.Equal("yyyy-mm-dd hh:mm", sheet[2, 1].Style.Format);
            XLCellRange range = Assert.Single(sheet.MergedCells.Cast<XLCellRange>());
            Assert.Equal(new[] { 3, 4, 0, 1 }, new[] { range.RowFrom, range.RowTo, range.ColumnFrom, range.ColumnTo });
            Assert.Equal(saved.Sheets["Data"].Columns[0].Width, sheet.Columns[0].Width);
            Assert.False(sheet.Columns[1].Visible);
            Assert.Equal(1, sheet.Rows.Frozen);
            Assert.True(sheet.PrintSettings.PrintGridlines);
            Assert.Equal("Arial", book.DefaultFont.OriginalFontName);
        }

        [Fact]
        public void LoadWithoutFill_GivesSheetsWithoutCells()
        {
            C1XLBook saved = SampleBook();
            saved.Sheets["Data"].Visible = false;
            saved.Sheets.SelectedIndex = 0;
            string file = TempFile();
            saved.Save(file);

            C1XLBook book = NewBook();
            book.Load(file, false);
            Assert.Equal(new[] { "Sheet1", "Data" }, new[] { book.Sheets[0].Name, book.Sheets[1].Name });
            Assert.False(book.Sheets[1].Visible);
            Assert.Null(book.Sheets[1].GetCell(0, 0));
        }

        [Fact]
        public void Save_WithoutVisibleSheet_Fails()
        {
            C1XLBook book = NewBook();
            book.Sheets[0].Visible = false;
            ArgumentException ex = Assert.Throws<ArgumentException>(() => book.Save(TempFile()));
            Assert.Equal("Cannot save book without any visible sheets.", ex.Message);
        }

        [Fact]
        public void Load_FileThatIsNoWorkbook_Fails()
        {
            string file = TempFile();
            File.WriteAllText(file, "Name;Value\r\nA;1\r\n");
            ApplicationException ex = Assert.Throws<ApplicationException>(() => NewBook().Load(file));
            Assert.Equal("Invalid File Format.", ex.Message);
        }

        [Fact]
        public void SheetNames_FollowTheRules()
        {
            C1XLBook book = NewBook();
            XLSheet sheet = book.Sheets.Add();
            Assert.Equal("Sheet2", sheet.Name);
            foreach (string bad in new[] { "", "a:b", "a/b", "[x]", "a?", new string('x', 32) })
                Assert.Equal("Invalid sheet name.", Assert.Throws<ArgumentException>(() => sheet.Name = bad).Message);
            Assert.Equal("This sheet name is already in use.",
                Assert.Throws<ArgumentException>(() => sheet.Name = "SHEET1").Message);
            sheet.Name = new string('x', 31);
            Assert.Equal(sheet, book.Sheets[new string('X', 31)]);
        }

        // An independent reader gets the values written, among them more strings than fit in one record.
        [Fact]
        public void SavedBook_ReadsInAnIndependentReader()
        {
            C1XLBook book = SampleBook();
            XLSheet sheet = book.Sheets["Data"];
            for (int i = 0; i < 1500; i++)
                sheet[10 + i, 0].Value = "Line " + i + (i % 3 == 0 ? " Ωμέγα" : "");
            string file = TempFile();
            book.Save(file);

            var values = new Dictionary<string, object>();
            using (FileStream stream = File.OpenRead(file))
            using (IExcelDataReader reader = ExcelReaderFactory.CreateBinaryReader(stream))
            {
                Assert.True(reader.NextResult());
                Assert.Equal("Data", reader.Name);
                for (int row = 0; reader.Read(); row++)
                    for (int col = 0; col < reader.FieldCount; col++)
                        values[row + "," + col] = reader.GetValue(col);
            }
            Assert.Equal("Name", values["0,0"]);
            Assert.Equal(12.5, values["0,1"]);
            Assert.Equal("Grüße ✓", values["1,0"]);
            Assert.Equal(42.0, values["1,1"]);
            Assert.Equal(true, values["2,0"]);
            Assert.Equal(new DateTime(2006, 3, 14, 9, 30, 0), values["2,1"]);
            for (int i = 0; i < 1500; i++)
                Assert.Equal(sheet[10 + i, 0].Value, values[(10 + i) + ",0"]);

            C1XLBook loaded = NewBook();
            loaded.Load(file);
            for (int i = 0; i < 1500; i++)
                Assert.Equal(sheet[10 + i, 0].Value, loaded.Sheets["Data"][10 + i, 0].Value);
        }
    }
}
