// Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (SAP Crystal Reports, not
// available here). It shows what the report was handed: its text objects above, below them every
// table of its data source, one grid each with its rows (Filas is the first). Showing a report
// formats its page (events run).
using System.Collections.Generic;
using System.Data;
using System.Windows.Forms;
using CrystalDecisions.CrystalReports.Engine;

namespace CrystalDecisions.Windows.Forms
{
    public class CrystalReportViewer : UserControl
    {
        private readonly TextBox textos = new TextBox();
        private readonly DataGridView filas = new DataGridView();
        private readonly Panel hojas = new Panel();
        private readonly List<DataGridView> tablas = new List<DataGridView>();
        private object fuente;

        public CrystalReportViewer()
        {
            textos.Multiline = true; textos.ReadOnly = true; textos.ScrollBars = ScrollBars.Vertical;
            textos.Dock = DockStyle.Top; textos.Height = 120; textos.Name = "Textos";
            filas.ReadOnly = true; filas.AllowUserToAddRows = false; filas.Name = "Filas";
            hojas.Dock = DockStyle.Fill; hojas.AutoScroll = true; hojas.Name = "Tablas";
            Controls.Add(hojas);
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
            foreach (DataGridView g in tablas) if (g != filas) g.Dispose();
            hojas.Controls.Clear(); tablas.Clear();
            if (rpt == null) return;
            var datos = new List<object>();
            var ds = rpt.DataSource as DataSet;
            if (ds != null) foreach (DataTable t in ds.Tables) datos.Add(t);
            else datos.Add(rpt.DataSource);
            foreach (object d in datos)
            {
                var g = tablas.Count == 0 ? filas : new DataGridView { ReadOnly = true, AllowUserToAddRows = false, Name = "Filas" + (tablas.Count + 1) };
                tablas.Add(g);
                hojas.Controls.Add(g);
                hojas.Controls.SetChildIndex(g, 0);
                g.DataSource = d;
            }
            // One table fills the view; several are stacked, each as high as its rows.
            foreach (DataGridView g in tablas)
            {
                g.Dock = tablas.Count == 1 ? DockStyle.Fill : DockStyle.Top;
                var t = g.DataSource as DataTable;
                if (tablas.Count > 1) g.Height = g.ColumnHeadersHeight + g.RowTemplate.Height * ((t == null ? g.RowCount : t.Rows.Count) + 1) + 4;
            }
            rpt.FormatPages();
        }
    }
}
