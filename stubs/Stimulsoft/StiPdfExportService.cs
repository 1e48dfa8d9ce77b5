// Stand-in for Stimulsoft.Report.Export.StiPdfExportService: writes the rendered report as a PDF
// of empty A4 pages (at least one).
using System.Collections.Generic;
using System.IO;
using System.Text;

namespace Stimulsoft.Report.Export
{
    public class StiPdfExportService
    {
        public void ExportPdf(StiReport report, string fileName)
        {
            using (var stream = File.Create(fileName))
                ExportPdf(report, stream);
        }

        public void ExportPdf(StiReport report, Stream stream)
        {
            if (report.RenderedPagesCount == 0) report.Render(false);
            var pages = System.Math.Max(report.RenderedPagesCount, 1);
            var objects = new List<string>
            {
                "<< /Type /Catalog /Pages 2 0 R >>",
                null
            };
            var kids = new StringBuilder();
            for (var i = 0; i < pages; i++)
            {
                kids.Append(3 + i).Append(" 0 R ");
                // Each page is an empty A4 page with no content stream, unlike the library's
                // exporter, which draws the rendered report's contents into the PDF.
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << >> >>");
            }
            objects[1] = "<< /Type /Pages /Kids [" + kids.ToString().Trim() + "] /Count " + pages + " >>";

            var pdf = new StringBuilder("%PDF-1.4\n");
            var offsets = new List<int>();
            for (var i = 0; i < objects.Count; i++)
            {
                offsets.Add(pdf.Length);
                pdf.Append(i + 1).Append(" 0 obj\n").Append(objects[i]).Append("\nendobj\n");
            }
            var xref = pdf.Length;
            pdf.Append("xref\n0 ").Append(objects.Count + 1).Append("\n0000000000 65535 f \n");
            foreach (var offset in offsets) pdf.Append(offset.ToString("D10")).Append(" 00000 n \n");
            pdf.Append("trailer\n<< /Size ").Append(objects.Count + 1).Append(" /Root 1 0 R >>\nstartxref\n").Append(xref).Append("\n%%EOF\n");
            var bytes = Encoding.ASCII.GetBytes(pdf.ToString());
            stream.Write(bytes, 0, bytes.Length);
        }
    }
}
