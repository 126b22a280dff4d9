// Stand-in for Microsoft.Reporting.WinForms (ReportViewer control, Windows only; the .rdlc
// layouts are absent too). A report is what the program hands it: parameters and data sources.
// The viewer shows them; Render gives them as text (one "name: value" line per parameter, then
// each data source as tab-separated rows), whatever format is asked for. No printer here:
// PrintDialog prints nothing. Only the members the programs call.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Text;
using System.Windows.Forms;

namespace Microsoft.Reporting.WinForms
{
    public enum DisplayMode { Normal, PrintLayout }
    public enum ZoomMode { FullPage, PageWidth, Percent }

    public class Warning
    {
        public string Message { get; set; }
    }

    public class ReportParameter
    {
        public ReportParameter(string name, string value) { Name = name; Values = new List<string> { value }; }
        public string Name { get; set; }
        public List<string> Values { get; private set; }
    }

    public class ReportDataSource
    {
        public ReportDataSource(string name, object dataSourceValue) { Name = name; Value = dataSourceValue; }
        public string Name { get; set; }
        public object Value { get; set; }
    }

    public class ReportDataSourceCollection : List<ReportDataSource> { }

    public class LocalReport
    {
        private readonly ReportDataSourceCollection fuentes = new ReportDataSourceCollection();
        private readonly List<ReportParameter> parametros = new List<ReportParameter>();

        public string ReportPath { get; set; }
        public ReportDataSourceCollection DataSources { get { return fuentes; } }
        public IList<ReportParameter> Parametros { get { return parametros; } }

        public void SetParameters(IEnumerable<ReportParameter> parameters)
        {
            foreach (ReportParameter p in parameters)
            {
                // Any parameter name is accepted here, while the real LocalReport throws for a
                // parameter the report does not define.
                parametros.RemoveAll(x => string.Equals(x.Name, p.Name, StringComparison.OrdinalIgnoreCase));
                parametros.Add(p);
            }
        }

        public string ComoTexto()
        {
            var sb = new StringBuilder();
            foreach (ReportParameter p in parametros) sb.AppendLine(p.Name + ": " + string.Join(", ", p.Values));
            foreach (ReportDataSource f in fuentes)
            {
                sb.AppendLine("[" + f.Name + "]");
                DataTable t = f.Value as DataTable;
                if (t == null && f.Value is DataSet && ((DataSet)f.Value).Tables.Count > 0) t = ((DataSet)f.Value).Tables[0];
                if (t != null)
                {
                    var cols = new List<string>();
                    foreach (DataColumn c in t.Columns) cols.Add(c.ColumnName);
                    sb.AppendLine(string.Join("\t", cols));
                    foreach (DataRow r in t.Rows)
                    {
                        var vals = new List<string>();
                        foreach (object v in r.ItemArray) vals.Add(Convert.ToString(v));
                        sb.AppendLine(string.Join("\t", vals));
                    }
                }
                else if (f.Value is IEnumerable)
                    foreach (object o in (IEnumerable)f.Value) sb.AppendLine(Convert.ToString(o));
            }
            return sb.ToString();
        }

        public byte[] Render(string format, string deviceInfo, out string mimeType, out string encoding,
                             out string fileNameExtension, out string[] streams, out Warning[] warnings)
        {
            // The MIME type is always text/plain here, while the real Render gives the MIME type
            // of the format asked for.
            mimeType = "text/plain";
            encoding = "utf-8";
            fileNameExtension = string.Equals(format, "Excel", StringComparison.OrdinalIgnoreCase) ? "xls" : (format ?? "").ToLower();
            streams = new string[0];
            warnings = new Warning[0];
            return Encoding.UTF8.GetBytes(ComoTexto());
        }
    }

    public class ReportViewer : UserControl
    {
        private readonly LocalReport local = new LocalReport();
        private readonly TextBox vista = new TextBox();

        public ReportViewer()
        {
            vista.Multiline = true; vista.ReadOnly = true; vista.ScrollBars = ScrollBars.Both;
            vista.WordWrap = false; vista.Dock = DockStyle.Fill; vista.Name = "Vista";
            Controls.Add(vista);
        }

        public LocalReport LocalReport { get { return local; } }
        public TextBox Vista { get { return vista; } }
        public DisplayMode DisplayMode { get; private set; }
        public ZoomMode ZoomMode { get; set; }
        public int ZoomPercent { get; set; } = 100;
        public bool ShowToolBar { get; set; } = true;
        public bool ShowParameterPrompts { get; set; } = true;
        public bool ShowDocumentMapButton { get; set; } = true;

        public void SetDisplayMode(DisplayMode mode) { DisplayMode = mode; RefreshReport(); }

        public void RefreshReport()
        {
            vista.Text = local.ComoTexto().Replace("\n", "\r\n").Replace("\r\r", "\r");
        }

        /// <summary>No printer here: nothing prints.</summary>
        public DialogResult PrintDialog()
        {
            Console.WriteLine("ReportViewer.PrintDialog: " + local.ReportPath);
            // No dialog is shown here and the result is always OK, while the real viewer returns
            // what the user chose in the print dialog.
            return DialogResult.OK;
        }
    }
}
