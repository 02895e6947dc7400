// Stand-in for the report engine (CrystalDecisions.CrystalReports.Engine), which no registry serves; its report
// layouts (.rpt) are not here either. So a report's layout is what its class and its caller give it: the sections
// are the Section properties the report class declares, its parameter fields the Parameter_ properties, each field
// with a text object (its label, the field's name) in the first section; a section, object, parameter or
// subreport that the program names and the class does not declare is made when first named. ExportToDisk writes
// a PDF (PDFsharp) of the text objects, parameter values and data rows it was given; PrintToPrinter hands that PDF
// to the printer queue (lp).
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using CrystalDecisions.Shared;

namespace CrystalDecisions.CrystalReports.Engine
{
    /// <summary>
    /// ReportDefinition and DataDefinition are built together on first read, so a parameter set
    /// before either is read still lands in the field built from the class's Parameter_ property,
    /// and ExportToDisk and PrintToPrinter both go through ReportPdf.Write.
    /// </summary>
    public class ReportDocument : Component
    {
        private readonly string name;
        private ReportDefinition reportDefinition;
        private DataDefinition dataDefinition;
        internal readonly List<DataTable> Data = new List<DataTable>();

        public ReportDocument()
        {
            Subreports = new Subreports();
        }

        internal ReportDocument(string name) : this()
        {
            this.name = name;
        }

        public string Name { get { return name ?? GetType().Name; } }

        public ReportDefinition ReportDefinition { get { Layout(); return reportDefinition; } }

        public DataDefinition DataDefinition { get { Layout(); return dataDefinition; } }

        public Subreports Subreports { get; private set; }

        private void Layout()
        {
            if (reportDefinition != null) return;
            reportDefinition = new ReportDefinition();
            dataDefinition = new DataDefinition();
            foreach (PropertyInfo property in GetType().GetProperties())
            {
                if (property.PropertyType == typeof(Section))
                    reportDefinition.Sections.Items.Add(new Section(property.Name));
                else if (property.PropertyType == typeof(IParameterField) && property.Name.StartsWith("Parameter_"))
                    dataDefinition.ParameterFields.Items.Add(new ParameterFieldDefinition(property.Name.Substring("Parameter_".Length)));
            }
            if (reportDefinition.Sections.Count == 0) return;
            foreach (ParameterFieldDefinition field in dataDefinition.ParameterFields)
                reportDefinition.Sections[0].ReportObjects.Items.Add(new TextObject(field.Name) { Text = field.Name });
        }

        public void SetDataSource(DataTable dataTable)
        {
            Data.Clear();
            Data.Add(dataTable);
        }

        public void SetDataSource(DataSet dataSet)
        {
            Data.Clear();
            foreach (DataTable table in dataSet.Tables) Data.Add(table);
        }

        public void SetParameterValue(string name, object value)
        {
            DataDefinition.ParameterFields[name].Value = value;
        }

        public void SetParameterValue(string name, object value, string subreportName)
        {
            OpenSubreport(subreportName).SetParameterValue(name, value);
        }

        public ReportDocument OpenSubreport(string subreportName)
        {
            return Subreports[subreportName];
        }

        /// <summary>
        /// formatType is ignored and a PDF is always written, where the engine writes the format
        /// that is asked for.
        /// </summary>
        public virtual void ExportToDisk(ExportFormatType formatType, string fileName)
        {
            ReportPdf.Write(this, fileName);
        }

        public void Close()
        {
            Data.Clear();
        }

        /// <summary>
        /// collated, startPageN and endPageN are ignored and the job goes to lp's default printer,
        /// where the engine prints only the asked pages; an nCopies below one becomes one copy.
        /// </summary>
        public virtual void PrintToPrinter(int nCopies, bool collated, int startPageN, int endPageN)
        {
            string pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") + ".pdf");
            ReportPdf.Write(this, pdf);
            try
            {
                var start = new ProcessStartInfo("lp", string.Format("-n {0} \"{1}\"", Math.Max(nCopies, 1), pdf))
                {
                    UseShellExecute = false,
                    RedirectStandardError = true
                };
                Process lp;
                try
                {
                    lp = Process.Start(start);
                }
                catch (Win32Exception ex)
                {
                    throw new InvalidOperationException("No printer is set up: the printer queue (lp) cannot be started.", ex);
                }
                string error = lp.StandardError.ReadToEnd();
                lp.WaitForExit();
                if (lp.ExitCode != 0)
                    throw new InvalidOperationException("The printer queue refused the report: " + error.Trim());
            }
            finally
            {
                File.Delete(pdf);
            }
        }
    }

    public class ReportClass : ReportDocument
    {
        public virtual string ResourceName { get; set; }
        public virtual bool NewGenerator { get; set; }
        public virtual string FullResourceName { get; set; }
    }

    /// <summary>Items by position, or by name (case-insensitive), made when first named.</summary>
    public abstract class NamedItems<T> : IEnumerable<T> where T : class
    {
        internal readonly List<T> Items = new List<T>();

        public int Count { get { return Items.Count; } }

        public T this[int index] { get { return Items[index]; } }

        /// <summary>
        /// An unknown name makes and adds a new item here, where the engine's collections throw, so
        /// a misspelt parameter, section or subreport name is stored rather than reported.
        /// </summary>
        public T this[string name]
        {
            get
            {
                T item = Items.Find(i => string.Equals(NameOf(i), name, StringComparison.OrdinalIgnoreCase));
                if (item == null)
                {
                    item = Make(name);
                    Items.Add(item);
                }
                return item;
            }
        }

        internal abstract string NameOf(T item);

        internal abstract T Make(string name);

        public IEnumerator<T> GetEnumerator() { return Items.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return Items.GetEnumerator(); }
    }

    public class ReportDefinition
    {
        public ReportDefinition() { Sections = new Sections(); }

        public Sections Sections { get; private set; }
    }

    public class Sections : NamedItems<Section>
    {
        internal override string NameOf(Section item) { return item.Name; }
        internal override Section Make(string name) { return new Section(name); }
    }

    public class Section
    {
        internal Section(string name)
        {
            Name = name;
            ReportObjects = new ReportObjects();
        }

        public string Name { get; private set; }

        public ReportObjects ReportObjects { get; private set; }
    }

    public class ReportObjects : NamedItems<ReportObject>
    {
        internal override string NameOf(ReportObject item) { return item.Name; }
        internal override ReportObject Make(string name) { return new ReportObject(name); }
    }

    public class ReportObject
    {
        internal ReportObject(string name)
        {
            Name = name;
            ObjectFormat = new ObjectFormat();
        }

        public string Name { get; private set; }
        public int Left { get; set; }
        public int Width { get; set; }
        public int Height { get; set; }
        public ObjectFormat ObjectFormat { get; private set; }
    }

    public class TextObject : ReportObject
    {
        internal TextObject(string name) : base(name) { }

        public string Text { get; set; }
    }

    public class ObjectFormat
    {
        public bool EnableSuppress { get; set; }
        public bool EnableCanGrow { get; set; }
    }

    public class DataDefinition
    {
        public DataDefinition() { ParameterFields = new ParameterFieldDefinitions(); }

        public ParameterFieldDefinitions ParameterFields { get; private set; }
    }

    public class ParameterFieldDefinitions : NamedItems<ParameterFieldDefinition>
    {
        internal override string NameOf(ParameterFieldDefinition item) { return item.Name; }
        internal override ParameterFieldDefinition Make(string name) { return new ParameterFieldDefinition(name); }
    }

    public class ParameterFieldDefinition : IParameterField
    {
        internal ParameterFieldDefinition(string name) { Name = name; }

        public string Name { get; private set; }

        internal object Value { get; set; }
    }

    public class Subreports : NamedItems<ReportDocument>
    {
        internal override string NameOf(ReportDocument item) { return item.Name; }
        internal override ReportDocument Make(string name) { return new ReportDocument(name); }
    }
}
