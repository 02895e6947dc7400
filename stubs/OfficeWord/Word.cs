// Stand-in for Word's automation interface (Microsoft.Office.Interop.Word), reached through its types
// (New Application()); Word, a host program, is not here. It holds only the members the project calls and that
// 003's own interop declarations (Cell, Cells, Columns) lack. A document is the body of a .docx file
// (word/document.xml): Find.Execute replaces within its text runs; ExportAsFixedFormat saves the document and hands
// it on to LibreOffice for the PDF; PrintOut hands that PDF to the printer queue (lp).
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
        private const string WordNamespace = "http://schemas.openxmlformats.org/wordprocessingml/2006/main";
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

        /// <summary>Replaces FindText (Word wildcards with MatchWildcards) by ReplaceWith in each text run.</summary>
        public bool Execute(object FindText = null, object MatchCase = null, object MatchWholeWord = null, object MatchWildcards = null,
            object MatchSoundsLike = null, object MatchAllWordForms = null, object Forward = null, object Wrap = null, object Format = null,
            object ReplaceWith = null, object Replace = null)
        {
            string find = Convert.ToString(FindText);
            string pattern = Convert.ToBoolean(MatchWildcards ?? false)
                ? find.Replace("\\<", "<").Replace("\\>", ">").Replace("[!", "[^").Replace("@", "+")
                : Regex.Escape(find);
            string with = Convert.ToString(ReplaceWith).Replace("^p", "\n");
            WdReplace mode = Replace == null ? WdReplace.wdReplaceNone : (WdReplace)Replace;
            int count = mode == WdReplace.wdReplaceAll ? -1 : 1;
            bool found = false;
            foreach (XmlElement run in document.TextRuns)
            {
                if (!Regex.IsMatch(run.InnerText, pattern)) continue;
                found = true;
                if (mode == WdReplace.wdReplaceNone) break;
                run.InnerText = new Regex(pattern).Replace(run.InnerText, with.Replace("$", "$$"), count);
                if (count == 1) break;
            }
            return found;
        }
    }

    public class Selection
    {
    }

    public class Column
    {
    }
}
