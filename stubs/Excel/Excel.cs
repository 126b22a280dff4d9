// Stand-in for Microsoft.Office.Interop.Excel (Excel through COM; neither exists here). An
// Application holds workbooks, a new workbook holds "Sheet1", cells keep what is put in them, and
// Worksheet.SaveAs writes the sheet's cells to the file named as a plain .xlsx (text cells), so an
// export can be opened and read back. Only the members HsUtil.DgToExcel calls.
using System;
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Security;
using System.Text;

namespace Microsoft.Office.Interop.Excel
{
    public class Application
    {
        private readonly Workbooks libros = new Workbooks();
        public Workbooks Workbooks { get { return libros; } }
        /// <summary>
        /// Does nothing here, while Excel's Quit ends the Excel application.
        /// </summary>
        public void Quit() { }
    }

    public class Workbooks
    {
        private readonly List<Workbook> lista = new List<Workbook>();
        /// <summary>
        /// Template is ignored here and each new workbook starts with one sheet named "Sheet1",
        /// while Excel uses the argument as a template file or sheet type.
        /// </summary>
        public Workbook Add(object Template = null)
        {
            var w = new Workbook();
            lista.Add(w);
            return w;
        }
    }

    public class Workbook
    {
        private readonly Sheets hojas = new Sheets();
        public Sheets Sheets { get { return hojas; } }
        /// <summary>
        /// Closing does nothing here and the workbook stays in the Workbooks list, while Excel
        /// closes the workbook and saves it or not according to SaveChanges.
        /// </summary>
        public void Close(object SaveChanges = null, object Filename = null, object RouteWorkbook = null) { }
    }

    public class Sheets
    {
        private readonly List<Worksheet> lista = new List<Worksheet> { new Worksheet { Name = "Sheet1" } };

        public object this[object Index]
        {
            get
            {
                if (Index is string)
                {
                    Worksheet w = lista.FirstOrDefault(x => string.Equals(x.Name, (string)Index, StringComparison.OrdinalIgnoreCase));
                    if (w == null) throw new ArgumentException("No existe la hoja " + Index);
                    return w;
                }
                return lista[Convert.ToInt32(Index) - 1];
            }
        }
    }

    public class Worksheet
    {
        private readonly Range celdas;
        internal readonly SortedDictionary<int, SortedDictionary<int, object>> Valores =
            new SortedDictionary<int, SortedDictionary<int, object>>();

        public Worksheet() { Name = "Sheet1"; celdas = new Range(this); }
        public string Name { get; set; }
        public Range Cells { get { return celdas; } }

        /// <summary>Writes the cells to Filename as an .xlsx workbook of one sheet (all cells as text).</summary>
        public void SaveAs(string Filename)
        {
            var sb = new StringBuilder();
            sb.Append("<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?>");
            sb.Append("<worksheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\"><sheetData>");
            foreach (var fila in Valores)
            {
                sb.Append("<row r=\"" + fila.Key + "\">");
                foreach (var c in fila.Value)
                    sb.Append("<c r=\"" + Columna(c.Key) + fila.Key + "\" t=\"inlineStr\"><is><t xml:space=\"preserve\">" +
                              SecurityElement.Escape(Convert.ToString(c.Value)) + "</t></is></c>");
                sb.Append("</row>");
            }
            sb.Append("</sheetData></worksheet>");

            // An existing file is deleted here without asking, while Excel, with alerts on, asks
            // before overwriting it.
            if (File.Exists(Filename)) File.Delete(Filename);
            using (ZipArchive zip = ZipFile.Open(Filename, ZipArchiveMode.Create))
            {
                Parte(zip, "[Content_Types].xml", "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\"><Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/><Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/><Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/></Types>");
                Parte(zip, "_rels/.rels", "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>");
                Parte(zip, "xl/workbook.xml", "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><workbook xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\" xmlns:r=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships\"><sheets><sheet name=\"" + SecurityElement.Escape(Name) + "\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>");
                Parte(zip, "xl/_rels/workbook.xml.rels", "<?xml version=\"1.0\" encoding=\"UTF-8\" standalone=\"yes\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet\" Target=\"worksheets/sheet1.xml\"/></Relationships>");
                Parte(zip, "xl/worksheets/sheet1.xml", sb.ToString());
            }
        }

        private static void Parte(ZipArchive zip, string nombre, string xml)
        {
            using (var w = new StreamWriter(zip.CreateEntry(nombre).Open(), new UTF8Encoding(false))) w.Write(xml);
        }

        private static string Columna(int n)
        {
            string s = "";
            for (; n > 0; n = (n - 1) / 26) s = (char)('A' + (n - 1) % 26) + s;
            return s;
        }
    }

    public class Range
    {
        private readonly Worksheet hoja;
        internal Range(Worksheet h) { hoja = h; }

        /// <summary>
        /// Cells[row, column] gets or sets the stored object itself here, while Excel gives a Range
        /// whose Value holds the cell's content.
        /// </summary>
        public object this[object RowIndex, object ColumnIndex]
        {
            get
            {
                SortedDictionary<int, object> fila; object v;
                return hoja.Valores.TryGetValue(Convert.ToInt32(RowIndex), out fila) && fila.TryGetValue(Convert.ToInt32(ColumnIndex), out v) ? v : null;
            }
            set
            {
                int r = Convert.ToInt32(RowIndex);
                if (!hoja.Valores.ContainsKey(r)) hoja.Valores[r] = new SortedDictionary<int, object>();
                hoja.Valores[r][Convert.ToInt32(ColumnIndex)] = value;
            }
        }
    }
}
