// Stand-in for Word's automation interface (Microsoft.Office.Interop.Word), reached through its types
// (New Application()); Word, a host program, is not here. It holds only the members the project calls and that
// 003's own interop declarations (Cell, Cells, Columns) lack. A document is the body of a .docx file
// (word/document.xml): Find.Execute replaces within each paragraph's text, over its runs; ExportAsFixedFormat saves
// the document and hands it on to LibreOffice for the PDF; PrintOut hands that PDF to the printer queue (lp).
using System;
using System.Diagnostics;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Text.RegularExpressions;
using System.Xml;
using CalritroOpenOfficePrintPDF;

namespace Microsoft.Office.Interop.Word
{
    /// <summary>
    /// Open reads word/document.xml into memory once, Find edits that XML, and ExportAsFixedFormat
    /// and PrintOut write it into a temporary copy of the .docx, so the opened file itself is left
    /// unchanged; Open sets ActiveDocument, and Close or Quit clears it.
    /// </summary>
    public enum WdReplace
    {
        wdReplaceNone = 0,
        wdReplaceOne = 1,
        wdReplaceAll = 2
    }

    public enum WdExportFormat
    {
        wdExportFormatPDF = 17
    }

    public class Application
    {
        public Application()
        {
            Documents = new Documents(this);
        }

        public bool Visible { get; set; }
        public string ActivePrinter { get; set; }
        public Documents Documents { get; private set; }
        public Document ActiveDocument { get; internal set; }

        public void Quit(object SaveChanges = null, object OriginalFormat = null, object RouteDocument = null)
        {
            ActiveDocument = null;
        }
    }

    public class Documents
    {
        private readonly Application application;

        internal Documents(Application application)
        {
            this.application = application;
        }

        public Document Open(object FileName, object ConfirmConversions = null, object ReadOnly = null, object AddToRecentFiles = null,
            object PasswordDocument = null, object PasswordTemplate = null, object Revert = null, object WritePasswordDocument = null,
            object WritePasswordTemplate = null, object Format = null, object Encoding = null, object Visible = null,
            object OpenAndRepair = null, object DocumentDirection = null, object NoEncodingDialog = null, object XMLTransform = null)
        {
            var document = new Document(application, Convert.ToString(FileName));
            application.ActiveDocument = document;
            return document;
        }
    }

    public class Document
    {
        private const string Body = "word/document.xml";
        internal const string WordNamespace = "http://schemas.openxmlformats.org/wordprocessingml/2006/main";
        private readonly Application application;
        private readonly string fileName;
        internal readonly XmlDocument Xml = new XmlDocument { PreserveWhitespace = true };

        internal Document(Application application, string fileName)
        {
            this.application = application;
            this.fileName = fileName;
            using (ZipArchive zip = ZipFile.OpenRead(fileName))
            using (Stream body = zip.GetEntry(Body).Open())
                Xml.Load(body);
        }

        internal XmlElement[] TextRuns
        {
            get { return Xml.GetElementsByTagName("t", WordNamespace).Cast<XmlElement>().ToArray(); }
        }

        public Range Content { get { return new Range(this); } }

        /// <summary>
        /// Start and End are ignored and the range is always the whole document, unlike Word, which
        /// gives only that span.
        /// </summary>
        public Range Range(object Start = null, object End = null)
        {
            return new Range(this);
        }

        public void Select()
        {
        }

        public void ExportAsFixedFormat(string OutputFileName, WdExportFormat ExportFormat)
        {
            string docx = Path.Combine(Path.GetTempPath(), Path.GetFileNameWithoutExtension(fileName) + "." + Guid.NewGuid().ToString("N") + ".docx");
            File.Copy(fileName, docx);
            try
            {
                using (ZipArchive zip = ZipFile.Open(docx, ZipArchiveMode.Update))
                {
                    zip.GetEntry(Body).Delete();
                    using (Stream body = zip.CreateEntry(Body).Open())
                        Xml.Save(body);
                }
                new ExportToPdf().ConvertToPdf(docx, OutputFileName);
            }
            finally
            {
                File.Delete(docx);
            }
        }

        public void PrintOut(object Background = null, object Copies = null)
        {
            string pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") + ".pdf");
            ExportAsFixedFormat(pdf, WdExportFormat.wdExportFormatPDF);
            try
            {
                string printer = string.IsNullOrEmpty(application.ActivePrinter) ? "" : "-d \"" + application.ActivePrinter + "\" ";
                var start = new ProcessStartInfo("lp", printer + "-n " + Convert.ToInt32(Copies ?? 1) + " \"" + pdf + "\"")
                {
                    UseShellExecute = false,
                    RedirectStandardError = true
                };
                using (Process lp = Process.Start(start))
                {
                    string error = lp.StandardError.ReadToEnd();
                    lp.WaitForExit();
                    if (lp.ExitCode != 0) throw new InvalidOperationException("The printer queue refused the document: " + error.Trim());
                }
            }
            finally
            {
                File.Delete(pdf);
            }
        }

        /// <summary>
        /// SaveChanges is ignored and nothing is saved, unlike Word, which can save the document on
        /// close.
        /// </summary>
        public void Close(object SaveChanges = null, object OriginalFormat = null, object RouteDocument = null)
        {
            if (application.ActiveDocument == this) application.ActiveDocument = null;
        }
    }

    public class Range
    {
        private readonly Document document;

        internal Range(Document document)
        {
            this.document = document;
        }

        public string Text
        {
            // Runs are joined with nothing between paragraphs, where Word's text puts a paragraph
            // mark after each one.
            get { return string.Concat(document.TextRuns.Select(t => t.InnerText)); }
        }

        public Find Find { get { return new Find(document); } }
    }

    public class Find
    {
        private readonly Document document;

        internal Find(Document document)
        {
            this.document = document;
        }

        /// <summary>
        /// Replaces FindText (Word wildcards with MatchWildcards) by ReplaceWith in each paragraph's text, which Word
        /// often keeps in several runs: a match over runs leaves the replacement in its first run.
        /// </summary>
        public bool Execute(object FindText = null, object MatchCase = null, object MatchWholeWord = null, object MatchWildcards = null,
            object MatchSoundsLike = null, object MatchAllWordForms = null, object Forward = null, object Wrap = null, object Format = null,
            object ReplaceWith = null, object Replace = null)
        {
            // MatchCase, MatchWholeWord, Forward, Wrap and Format are ignored, so matching is
            // always case-sensitive, unlike Word's default.
            string find = Convert.ToString(FindText);
            string pattern = Convert.ToBoolean(MatchWildcards ?? false)
                ? find.Replace("\\<", "<").Replace("\\>", ">").Replace("[!", "[^").Replace("@", "+")
                : Regex.Escape(find);
            // ^p becomes a newline character inside a run, not a new paragraph as in Word.
            string with = Convert.ToString(ReplaceWith).Replace("^p", "\n");
            WdReplace mode = Replace == null ? WdReplace.wdReplaceNone : (WdReplace)Replace;
            bool found = false;
            foreach (XmlElement[] runs in document.TextRuns.GroupBy(Paragraph).Select(p => p.ToArray()))
            {
                Match[] matches = Regex.Matches(string.Concat(runs.Select(r => r.InnerText)), pattern).Cast<Match>().ToArray();
                if (matches.Length == 0) continue;
                found = true;
                if (mode == WdReplace.wdReplaceNone) break;
                if (mode != WdReplace.wdReplaceAll) matches = matches.Take(1).ToArray();
                foreach (Match match in matches.Reverse()) ReplaceAt(runs, match.Index, match.Length, with);
                if (mode != WdReplace.wdReplaceAll) break;
            }
            return found;
        }

        private static XmlNode Paragraph(XmlElement run)
        {
            for (XmlNode node = run; node != null; node = node.ParentNode)
                if (node.LocalName == "p" && node.NamespaceURI == Document.WordNamespace) return node;
            return run;
        }

        // Puts with in place of the length characters from start of the runs' joined text.
        private static void ReplaceAt(XmlElement[] runs, int start, int length, string with)
        {
            int offset = 0;
            foreach (XmlElement run in runs)
            {
                string text = run.InnerText;
                int from = Math.Max(start, offset) - offset, to = Math.Min(start + length, offset + text.Length) - offset;
                bool first = start >= offset && start < offset + text.Length;
                if (first || from < to)
                {
                    run.InnerText = text.Substring(0, from) + (first ? with : "") + text.Substring(Math.Max(from, to));
                    run.SetAttribute("space", "http://www.w3.org/XML/1998/namespace", "preserve");
                }
                offset += text.Length;
            }
        }
    }

    public class Selection
    {
    }

    public class Column
    {
    }
}
