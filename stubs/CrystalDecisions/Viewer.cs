// Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (SAP Crystal Reports, not
// available here). It shows what the report was handed: its text objects above, the rows of its
// data source (first table holding rows) below. Showing a report formats its page (events run).
using System.Data;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : UserControl
    {
        private readonly TextBox textos = new TextBox();
        private readonly DataGridView filas = new DataGridView();
        private object fuente;

        public CrystalReportViewer()
        {
            textos.Multiline = true; textos.ReadOnly = true; textos.ScrollBars = ScrollBars.Vertical;
            textos.Dock = DockStyle.Top; textos.Height = 120; textos.Name = "Textos";
            filas.Dock = DockStyle.Fill; filas.ReadOnly = true; filas.AllowUserToAddRows = false; filas.Name = "Filas";
            Controls.Add(filas);
            Controls.Add(textos);
        }

        public TextBox Textos { get { return textos; } }
        public DataGridView Filas { get { return filas; } }

        public object ReportSource
        {
            get { return fuente; }
            set { fuente = value; Mostrar(); }
        }

        private void Mostrar()
        {
            var rpt = fuente as ReportDocument;
            textos.Text = rpt == null ? "" : rpt.TextosComoTexto().Replace("\n", "\r\n").Replace("\r\r", "\r");
            filas.DataSource = null; filas.DataMember = "";
            if (rpt == null) return;
            var ds = rpt.DataSource as DataSet;
            if (ds != null)
            {
                DataTable elegida = ds.Tables.Count > 0 ? ds.Tables[0] : null;
                foreach (DataTable t in ds.Tables) if (t.Rows.Count > 0) { elegida = t; break; }
                filas.DataSource = elegida;
            }
            else filas.DataSource = rpt.DataSource;
            rpt.FormatPages();
        }
    }
}
