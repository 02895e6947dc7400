// Part of the report engine stand-in: lays a report's text objects, parameter values and data rows, and those of
// its subreports, out as lines of text on PDF pages (PDFsharp): a data row's fields a line each, each line wrapped to
// the page's width.
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using CrystalDecisions.CrystalReports.Engine;
using PdfSharp.Drawing;
using PdfSharp.Fonts;
using PdfSharp.Pdf;

namespace CrystalDecisions
{
    internal static class ReportPdf
    {
        static ReportPdf()
        {
            // PDFsharp finds no fonts by itself under Mono: a report's text is set in Debian's DejaVu Sans.
            if (GlobalFontSettings.FontResolver == null) GlobalFontSettings.FontResolver = new DejaVuSans();
        }

        private class DejaVuSans : IFontResolver
        {
            /// <summary>
            /// Every family, bold or italic request gets the same regular DejaVu Sans face, because
            /// the arguments are ignored.
            /// </summary>
            public FontResolverInfo ResolveTypeface(string familyName, bool bold, bool italic)
            {
                return new FontResolverInfo("DejaVuSans");
            }

            public byte[] GetFont(string faceName)
            {
                return System.IO.File.ReadAllBytes("/usr/share/fonts/truetype/dejavu/DejaVuSans.ttf");
            }
        }

        /// <summary>
        /// Unlike the real Crystal Reports export, which renders the report's designed layout, this
        /// output only lists its text objects, parameter values and data fields as plain 9-point
        /// lines. No section layout, formatting or images appear, and a new page starts once a line
        /// would fall below 800 points.
        /// </summary>
        internal static void Write(ReportDocument report, string fileName)
        {
            var lines = new List<string>();
            Describe(report, lines, "");
            using (var document = new PdfDocument())
            {
                var font = new XFont("DejaVu Sans", 9);
                XGraphics page = null;
                double y = 40;
                foreach (string text in lines)
                {
                    if (page == null) page = XGraphics.FromPdfPage(document.AddPage());
                    foreach (string line in Wrap(page, font, text, page.PageSize.Width - 80))
                    {
                        if (y > 800)
                        {
                            page.Dispose();
                            page = XGraphics.FromPdfPage(document.AddPage());
                            y = 40;
                        }
                        page.DrawString(line, font, XBrushes.Black, 40, y);
                        y += 12;
                    }
                }
                if (page != null) page.Dispose();
                document.Save(fileName);
            }
        }

        // The line cut into pieces no wider than width, at the last space that fits where there is one; each piece
        // keeps the line's indent.
        private static List<string> Wrap(XGraphics page, XFont font, string line, double width)
        {
            var pieces = new List<string>();
            string indent = line.Substring(0, line.Length - line.TrimStart().Length);
            while (page.MeasureString(line, font).Width > width)
            {
                int fit = line.Length - 1;
                while (fit > indent.Length + 1 && page.MeasureString(line.Substring(0, fit), font).Width > width) fit--;
                int space = line.LastIndexOf(' ', fit);
                if (space > indent.Length) fit = space;
                pieces.Add(line.Substring(0, fit));
                line = indent + line.Substring(fit).TrimStart();
            }
            pieces.Add(line);
            return pieces;
        }

        private static void Describe(ReportDocument report, List<string> lines, string indent)
        {
            lines.Add(indent + report.Name);
            var labelled = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
            foreach (Section section in report.ReportDefinition.Sections)
                foreach (TextObject text in section.ReportObjects.OfType<TextObject>())
                {
                    labelled.Add(text.Name);
                    if (text.ObjectFormat.EnableSuppress) continue;
                    ParameterFieldDefinition field = report.DataDefinition.ParameterFields.FirstOrDefault(f => string.Equals(f.Name, text.Name, StringComparison.OrdinalIgnoreCase));
                    lines.Add(indent + text.Text + (field == null ? "" : ": " + Convert.ToString(field.Value)));
                }
            foreach (ParameterFieldDefinition field in report.DataDefinition.ParameterFields)
                if (!labelled.Contains(field.Name)) lines.Add(indent + field.Name + ": " + Convert.ToString(field.Value));
            foreach (DataTable table in report.Data)
            {
                DataColumn[] columns = table.Columns.Cast<DataColumn>().Where(c => c.DataType != typeof(byte[])).ToArray();
                foreach (DataRow row in table.Rows)
                {
                    lines.Add("");
                    foreach (DataColumn column in columns)
                        lines.Add(indent + column.ColumnName + ": " + Convert.ToString(row[column]));
                }
            }
            foreach (ReportDocument subreport in report.Subreports)
                Describe(subreport, lines, indent + "    ");
        }
    }
}
