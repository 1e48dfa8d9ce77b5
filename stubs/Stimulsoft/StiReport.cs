// Stand-in for Stimulsoft.Report.StiReport and its dictionary and pages: a report loads its
// template (XML: a <Variables> element whose children are the variables, by Name attribute or
// element name, with a Value attribute or text; a <Pages> element whose children are the pages),
// takes variable values, and renders one empty page per template page.
using System;
using System.Collections.Generic;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;
using Stimulsoft.Report.Components;
using Stimulsoft.Report.Dictionary;
using Stimulsoft.Report.Export;

namespace Stimulsoft.Base
{
    public static class StiLicense
    {
        public static string Key { get; set; }
    }
}

namespace Stimulsoft.Report.Dictionary
{
    public class StiVariable
    {
        internal XElement Element;
        public string Name { get; internal set; }
        public object Value { get; set; }
    }

    public class StiVariablesCollection : List<StiVariable>
    {
        /// <summary>The variable of that name, or null.</summary>
        public StiVariable this[string name] => this.FirstOrDefault(v => v.Name == name);
    }

    public class StiDictionary
    {
        public StiVariablesCollection Variables { get; } = new StiVariablesCollection();
    }
}

namespace Stimulsoft.Report.Components
{
    public class StiPage
    {
        public StiReport Report { get; set; }
    }

    public class StiPagesCollection : List<StiPage>
    {
    }
}

namespace Stimulsoft.Report
{
    public enum StiExportFormat
    {
        None = 0,
        Pdf = 1,
    }

    public static class StiOptions
    {
        public static class Designer
        {
            public static bool AllowUseDragDrop { get; set; } = true;
        }

        public static class Viewer
        {
            public static bool AllowUseDragDrop { get; set; } = true;
        }
    }

    public class StiReport : IDisposable
    {
        private XDocument _template;

        public StiDictionary Dictionary { get; private set; } = new StiDictionary();
        public StiPagesCollection Pages { get; } = new StiPagesCollection();
        public string ReportFile { get; set; }
        public bool IsCompiled { get; private set; }
        /// <summary>Pages of the last render; empty until rendered. Pages of other reports may be appended.</summary>
        public StiPagesCollection RenderedPages { get; } = new StiPagesCollection();
        public int RenderedPagesCount => RenderedPages.Count;

        public void Load(string path)
        {
            Load(File.ReadAllBytes(path));
        }

        public void Load(byte[] bytes)
        {
            using (var stream = new MemoryStream(bytes))
                _template = XDocument.Load(stream);
            Dictionary = new StiDictionary();
            Pages.Clear();
            RenderedPages.Clear();
            IsCompiled = false;
            foreach (var variables in _template.Descendants("Variables"))
                foreach (var e in variables.Elements())
                    Dictionary.Variables.Add(new StiVariable
                    {
                        Element = e,
                        Name = (string)e.Attribute("Name") ?? e.Name.LocalName,
                        Value = (string)e.Attribute("Value") ?? (e.HasElements ? "" : e.Value)
                    });
            foreach (var pages in _template.Descendants("Pages"))
                foreach (var e in pages.Elements())
                    Pages.Add(new StiPage());
        }

        public bool IsVariableExist(string name) => Dictionary.Variables[name] != null;

        public void Compile()
        {
            if (_template == null)
                throw new InvalidOperationException("No report template loaded.");
            // Compile here only sets the flag, unlike the library, which compiles the report's
            // code and can fail on errors in its expressions.
            IsCompiled = true;
        }

        public void Render() => Render(true);

        public void Render(bool showProgress)
        {
            if (!IsCompiled) Compile();
            RenderedPages.Clear();
            // Rendering adds one empty page per template page, unlike the library, which fills
            // pages from bands and data, so its page count can differ from the template's.
            foreach (var page in Pages) RenderedPages.Add(new StiPage { Report = this });
        }

        public void ExportDocument(StiExportFormat format, Stream stream)
        {
            if (format != StiExportFormat.Pdf)
                throw new NotSupportedException("Export format " + format + " is not supported.");
            new StiPdfExportService().ExportPdf(this, stream);
        }

        public void Print(bool showPrintDialog, PrinterSettings printerSettings)
        {
            if (RenderedPagesCount == 0) Render(false);
            using (var document = new PrintDocument { PrinterSettings = printerSettings })
            {
                if (showPrintDialog)
                    using (var dialog = new PrintDialog { Document = document })
                        if (dialog.ShowDialog() != DialogResult.OK) return;
                var page = 0;
                // The PrintPage handler draws nothing, so every printed page comes out blank,
                // unlike the library, which prints the rendered contents.
                document.PrintPage += (s, e) => e.HasMorePages = ++page < RenderedPagesCount;
                document.Print();
            }
        }

        /// <summary>The designer: a window that lists the variables for editing.</summary>
        public void Design()
        {
            using (var form = new Form { Text = "Report Designer - " + ReportFile, Width = 500, Height = 400 })
            using (var grid = new DataGridView { Dock = DockStyle.Fill, AllowUserToAddRows = false, AllowDrop = StiOptions.Designer.AllowUseDragDrop })
            {
                grid.Columns.Add("Name", "Name");
                grid.Columns.Add("Value", "Value");
                grid.Columns[0].ReadOnly = true;
                foreach (var v in Dictionary.Variables) grid.Rows.Add(v.Name, v.Value);
                form.Controls.Add(grid);
                form.ShowDialog();
                for (var i = 0; i < Dictionary.Variables.Count; i++)
                    Dictionary.Variables[i].Value = grid.Rows[i].Cells[1].Value;
            }
        }

        public byte[] SaveToByteArray()
        {
            if (_template == null)
                throw new InvalidOperationException("No report template loaded.");
            foreach (var v in Dictionary.Variables)
            {
                if (v.Element.Attribute("Value") != null || v.Element.HasElements) v.Element.SetAttributeValue("Value", v.Value);
                else v.Element.Value = Convert.ToString(v.Value);
            }
            using (var stream = new MemoryStream())
            {
                _template.Save(stream);
                return stream.ToArray();
            }
        }

        public void Save(string path)
        {
            File.WriteAllBytes(path, SaveToByteArray());
        }

        public void Dispose()
        {
        }
    }
}
