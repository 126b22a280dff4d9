// Stand-in for CrystalDecisions.CrystalReports.Engine (SAP Crystal Reports runtime, Windows only,
// not available here). The .rpt templates are absent too, so a report is what the program hands
// it: the data source (SetDataSource) and the text objects it names and fills. Sections and text
// objects are made the first time they are asked for. Only the members the programs call.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Text;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class ReportDocument : Component
    {
        private readonly ReportDefinition definicion = new ReportDefinition();
        private readonly PrintOptions opciones = new PrintOptions();
        private bool formatoActivo;

        public object DataSource { get; private set; }
        public ReportDefinition ReportDefinition { get { return definicion; } }
        public PrintOptions PrintOptions { get { return opciones; } }

        public event FormatPageEventHandler AfterFormatPage;

        public void SetDataSource(object dataSet) { DataSource = dataSet; }

        public void EnableEvent(EventEnabledArgs args)
        {
            formatoActivo = args != null && args.FormattingEnabled;
        }

        /// <summary>The report as one page: its text objects, then its data rows.</summary>
        public void FormatPages()
        {
            if (formatoActivo && AfterFormatPage != null)
                AfterFormatPage(new FormatPageEventArgs(1));
        }

        /// <summary>There is no printer here: the pages are formatted (events run) and nothing prints.</summary>
        public void PrintToPrinter(int nCopies, bool collated, int startPageN, int endPageN)
        {
            FormatPages();
            Console.WriteLine("PrintToPrinter(" + PrintOptions.PrinterName + "): " + GetType().Name + ", " + nCopies + " copia(s)");
        }

        /// <summary>Lets go of the data source; the report holds nothing else here.</summary>
        public void Close() { DataSource = null; }

        /// <summary>Text objects as "name: text" lines, section by section.</summary>
        public string TextosComoTexto()
        {
            var sb = new StringBuilder();
            foreach (Section s in ReportDefinition.Sections.Todas)
                foreach (ReportObject o in s.ReportObjects.Todos)
                    if (o is TextObject) sb.AppendLine(o.Name + ": " + ((TextObject)o).Text);
            return sb.ToString();
        }
    }

    public class ReportClass : ReportDocument
    {
        public virtual string ResourceName { get; set; }
        public virtual bool NewGenerator { get; set; }
        public virtual string FullResourceName { get; set; }
    }

    public class ReportDefinition
    {
        private readonly Sections secciones = new Sections();
        public Sections Sections { get { return secciones; } }
    }

    public class Sections
    {
        private readonly List<Section> lista = new List<Section>();
        internal IEnumerable<Section> Todas { get { return lista; } }

        public Section this[int index]
        {
            get
            {
                while (lista.Count <= index) lista.Add(new Section("Section" + (lista.Count + 1)));
                return lista[index];
            }
        }
        public int Count { get { return lista.Count; } }
    }

    public class Section
    {
        private readonly ReportObjects objetos = new ReportObjects();
        public Section(string name) { Name = name; }
        public string Name { get; private set; }
        public ReportObjects ReportObjects { get { return objetos; } }
    }

    public class ReportObjects
    {
        private readonly List<ReportObject> lista = new List<ReportObject>();
        internal IEnumerable<ReportObject> Todos { get { return lista; } }

        public ReportObject this[string name]
        {
            get
            {
                foreach (ReportObject o in lista)
                    if (string.Equals(o.Name, name, StringComparison.OrdinalIgnoreCase)) return o;
                var t = new TextObject(name);
                lista.Add(t);
                return t;
            }
        }
        public int Count { get { return lista.Count; } }
    }

    public class ReportObject
    {
        public ReportObject(string name) { Name = name; }
        public string Name { get; private set; }
    }

    public class TextObject : ReportObject
    {
        public TextObject(string name) : base(name) { Text = ""; }
        public string Text { get; set; }
    }

    public class PrintOptions
    {
        public string PrinterName { get; set; } = "";
    }

    public class EventEnabledArgs
    {
        public bool FieldMappingEnabled { get; set; }
        public bool FormattingEnabled { get; set; }
    }

    public class FormatPageEventArgs : EventArgs
    {
        public FormatPageEventArgs(int pageNumber) { PageNumber = pageNumber; }
        public int PageNumber { get; private set; }
    }

    public delegate void FormatPageEventHandler(FormatPageEventArgs e);
}
