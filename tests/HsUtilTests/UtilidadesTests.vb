Imports System.IO
Imports System.IO.Compression
Imports System.Xml.Linq
Imports CrystalDecisions.CrystalReports.Engine
Imports HsUtil

''' <summary>The HsUtil screens and services the programs call: Excel export, print options and
''' preview, grid printing, mail, IBM i program call and the memo screen.</summary>
Public Class UtilidadesTests

    ''' <summary>
    ''' xUnit builds this class for each Fact, so every test starts with no recorded messages and no
    ''' queued actions.
    ''' </summary>
    Public Sub New()
        Dialogos.Iniciar()
    End Sub

    Private Function Grilla() As DataGridView
        ' With the new-row line off, the grid holds exactly the two rows added below.
        Dim Dg As New DataGridView With {.AllowUserToAddRows = False}
        Dg.Columns.Add("Cod", "Codigo")
        Dg.Columns.Add("Nom", "Nombre")
        Dg.Rows.Add(1, "UNO")
        ' The ampersand and angle brackets check that the text survives the write to the sheet and
        ' reads back as typed.
        Dg.Rows.Add(2, "DOS & <TRES>")
        Return Dg
    End Function

    <Fact>
    Public Sub DgToExcel_Escribe_Titulos_Encabezados_Y_Celdas()
        ' This is the expected export path: the user profile, Lanmedex, the system code, then the
        ' name taken from the title before "¬".
        Dim Archivo = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Lanmedex", "PRU", "Prueba.xlsx")
        ' The old file is deleted first, so the file read below is the one this run wrote.
        If File.Exists(Archivo) Then File.Delete(Archivo)

        DgToExcel.HojaDeExcel("PRU", Grilla(), "Prueba¬Listado de Prueba")

        ' The export reports where it put the file in a MessageBox, which Dialogos records.
        Assert.True(Dialogos.Dijo("Ubique su Hoja de Excel en:  " & Archivo))
        Dim Celdas As New Dictionary(Of String, String)
        ' An xlsx file is a zip; sheet1.xml holds each cell as a c element with its address in r
        ' and its value as text.
        Using Zip = ZipFile.OpenRead(Archivo), Hoja = Zip.GetEntry("xl/worksheets/sheet1.xml").Open()
            Dim Ns As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
            For Each c In XDocument.Load(Hoja).Descendants(Ns + "c")
                Celdas(c.@r) = c.Value
            Next
        End Using
        Assert.Equal("Listado de Prueba", Celdas("A1"))
        Assert.Equal("Codigo", Celdas("A2"))
        Assert.Equal("Nombre", Celdas("B2"))
        Assert.Equal("1", Celdas("A3"))
        Assert.Equal("DOS & <TRES>", Celdas("B4"))
        ' The title cell, two header cells and four data cells make 7, so any extra cell fails.
        Assert.Equal(7, Celdas.Count)
    End Sub

    <Fact>
    Public Sub OpcionesImpresion_Elige_Impresora_O_Cancela()
        ' The action is queued before ShowDialog; Dialogos runs it once the form is visible.
        Dialogos.AlAbrir(Of OpcionesImpresion)(Sub(f)
                                                   f.RbImpresora.Checked = True
                                                   f.BtnAceptar.PerformClick()
                                               End Sub)
        Dim Op As New OpcionesImpresion
        ' Aceptar sets DialogResult to OK itself, and ShowDialog returns that value.
        Assert.Equal(DialogResult.OK, Op.ShowDialog())
        Assert.True(Op.OpcionesImpresion.PorImpresora)

        ' A new form is used, so the Cancel result does not depend on the first choice.
        Dialogos.AlAbrir(Of OpcionesImpresion)(Sub(f) f.BtnCancelar.PerformClick())
        Assert.Equal(DialogResult.Cancel, New OpcionesImpresion().ShowDialog())
    End Sub

    <Fact>
    Public Sub ImpresionPantalla_Muestra_Textos_Y_Filas_Del_Reporte()
        ' The report is built in code: a text object named TxCia in section 1 gets a value, and
        ' two data rows are bound to it.
        Dim Rpt As New ReportClass
        CType(Rpt.ReportDefinition.Sections(1).ReportObjects("TxCia"), TextObject).Text = "CLINICA PRUEBA"
        Dim Dt As New DataTable
        Dt.Columns.Add("Nom") : Dt.Rows.Add("UNO") : Dt.Rows.Add("DOS")
        Rpt.SetDataSource(Dt)
        Dim Visto As String = "", Filas As Integer = 0
        Dialogos.AlAbrir(Of ImpresionPantalla)(Sub(f)
                                                   ' Values are read while the form is open and kept in
                                                   ' locals, which are checked after ShowDialog
                                                   ' returns.
                                                   Visto = f.CRViewer.Textos.Text
                                                   Filas = f.CRViewer.Filas.Rows.Count
                                                   f.BtnSalir.PerformClick()
                                               End Sub)
        Dim Vista As New ImpresionPantalla
        Vista.CRViewer.ReportSource = Rpt
        ' ShowDialog returns once BtnSalir, pressed by the queued action, closes the form.
        Vista.ShowDialog()
        Assert.Contains("TxCia: CLINICA PRUEBA", Visto)
        Assert.Equal(2, Filas)
    End Sub

    <Fact>
    Public Sub ImpresionPantalla_Muestra_Cada_Tabla_Del_Reporte_Con_Sus_Filas()
        ' A voucher as MenuCont hands it: the header table, then its lines.
        Dim Ds As New DataSet
        Dim Cab = Ds.Tables.Add("Cabecera") : Cab.Columns.Add("Cpb") : Cab.Rows.Add("77")
        Dim Lin = Ds.Tables.Add("Lineas") : Lin.Columns.Add("Cta") : Lin.Rows.Add("1101") : Lin.Rows.Add("2101")
        Dim Rpt As New ReportClass
        Rpt.SetDataSource(Ds)
        Dim Vistas As New List(Of String)
        Dialogos.AlAbrir(Of ImpresionPantalla)(Sub(f)
                                                   ' A breadth-first walk of the viewer's controls
                                                   ' finds every DataGridView at any depth and lists
                                                   ' each as its first-column values joined by commas.
                                                   Dim Pendientes As New Queue(Of Control)({f.CRViewer})
                                                   While Pendientes.Count > 0
                                                       Dim c = Pendientes.Dequeue()
                                                       If TypeOf c Is DataGridView Then
                                                           Vistas.Add(String.Join(",", CType(c, DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value))))
                                                       End If
                                                       For Each h As Control In c.Controls : Pendientes.Enqueue(h) : Next
                                                   End While
                                                   f.BtnSalir.PerformClick()
                                               End Sub)
        Dim Vista As New ImpresionPantalla
        Vista.CRViewer.ReportSource = Rpt
        Vista.ShowDialog()
        ' Sorted, because the order in which the walk meets the grids is not checked; "1101,2101"
        ' sorts before "77".
        Vistas.Sort()
        Assert.Equal({"1101,2101", "77"}, Vistas.ToArray)
    End Sub

    <Fact>
    Public Sub PrintDGV_Muestra_La_Grilla_En_Vista_Previa_Pagina_Tras_Pagina()
        Dim Prt As New PrintDGV, Hojas As Integer = 0
        Dialogos.AlAbrir(Of PrintDGV.VistaPrevia)(Sub(f)
                                                      ' Each preview page is one PictureBox in Hojas, so
                                                      ' the control count is the page count.
                                                      Hojas = f.Hojas.Controls.Count
                                                      f.Close()
                                                  End Sub)
        Prt.Print_DataGridView(Grilla(), "Listado de Prueba")
        ' Two short rows fit on one page.
        Assert.Equal(1, Hojas)

        Dim Larga = Grilla()
        ' This adds rows 3 to 100, 100 rows in all, which per the assert needs two portrait pages.
        For i = 3 To 100 : Larga.Rows.Add(i, "FILA " & i) : Next
        Dialogos.AlAbrir(Of PrintDGV.VistaPrevia)(Sub(f)
                                                      Hojas = f.Hojas.Controls.Count
                                                      f.Close()
                                                  End Sub)
        Prt.Print_DataGridView(Larga, "Listado de Prueba")
        Assert.Equal(2, Hojas)
    End Sub

    <Fact>
    Public Sub EMailF1_Entrega_Al_Servidor_Local_Y_Avisa_Si_Falla()
        ' The local mail sink drops each message it receives into this folder as a file.
        Dim Carpeta = "/tmp/smtp_sink"
        ' A unique marker picks out this run's message among files left by earlier runs.
        Dim Marca = "Citas de prueba " & Guid.NewGuid.ToString("N")
        Dim Antes = If(Directory.Exists(Carpeta), Directory.GetFiles(Carpeta).Length, 0)

        Call New EMailF1().EMailF1a("clinica@prueba.example", "paciente@prueba.example", "CLINICA PRUEBA",
                                     Marca & vbCrLf & "linea 2", "", "2525", "127.0.0.1")

        Assert.Empty(Dialogos.Mensajes)
        ' Single fails if the marker is in no file or in more than one.
        Dim Correo = Directory.GetFiles(Carpeta).Select(Function(a) File.ReadAllText(a)).Single(Function(t) t.Contains(Marca))
        Assert.Contains("Subject: " & Marca, Correo)
        Assert.Contains("paciente@prueba.example", Correo)
        Assert.Contains("linea 2", Correo)

        ' Nothing listens on port 1, so delivery fails and the error box names the recipient.
        Call New EMailF1().EMailF1a("clinica@prueba.example", "paciente@prueba.example", "X", "Y", "", "1", "127.0.0.1")
        Assert.True(Dialogos.Dijo("No se pudo enviar el correo a paciente@prueba.example"))
    End Sub

    <Fact>
    Public Sub ExeIBM_Llama_Al_Programa_Y_Devuelve_Su_Area_De_Retorno()
        ' The call log is expected beside the HsUtil assembly.
        Dim Registro = Path.Combine(Path.GetDirectoryName(GetType(ExeIBM).Assembly.Location), "ExeIBM.log")
        If File.Exists(Registro) Then File.Delete(Registro)
        ' The connection parameters are shared statics, set here so the log line can be checked
        ' for user and host and for a masked password.
        LanmedexConex.parUsuario = "USUARIO1" : LanmedexConex.parPassword = "SECRETO" : LanmedexConex.parRutaMotor = "127.0.0.1"

        ' The return area is the non-empty arguments joined in order: 001, 02, 003 and the three
        ' 10-character fields, as the expected string shows.
        Dim Retorno = New ExeIBM().EjecutarIseries("OC2211J", "001", "02", "003", "", "", "", "", "", "", "",
                                                  "HINVLBO   ", "HINVLBD   ", "HUTILBO   ", "", "")

        Assert.Equal("00102003HINVLBO   HINVLBD   HUTILBO   ", Retorno)
        Dim Linea = File.ReadAllText(Registro)
        ' The password appears in the log only as ****.
        Assert.Contains("[USUARIO1] [****] [127.0.0.1] [OC2211J] [001]", Linea)
        Assert.DoesNotContain("SECRETO", Linea)
    End Sub

    <Fact>
    Public Sub MM0101a_Graba_Un_Memo_Nuevo_Y_Luego_Lo_Modifica()
        ' Conectar sets engine "2", so MM0101a uses the plain Mem01 name with no prefix.
        Dim Conex = BaseDatos.Conectar("CLI")
        ' A memo left by an earlier run is removed so the first pass takes the insert path.
        BaseDatos.Sql("DELETE FROM Mem01 WHERE MM1Ide = 1 AND MM1Cod = 990001")
        Dim Leido As String = Nothing

        Dialogos.AlAbrir(Of MM0101a)(Sub(f)
                                         f.TxtMemo.Text = "Llamar al paciente"
                                         f.BtnGrabar.PerformClick()
                                     End Sub)
        ' PrgMEM0101a blocks in ShowDialog while the queued action types the text and presses
        ' Grabar, which inserts the memo and closes the form.
        Call New MM0101a().PrgMEM0101a(enumMM1IDE.CltNro, 990001, "PACIENTE PRUEBA", Conex)
        Dim Nro = BaseDatos.Valor("SELECT MM1Mem FROM Mem01 WHERE MM1Ide = 1 AND MM1Cod = 990001")
        ' A new memo takes the highest number plus one, so it must now be the maximum in the
        ' table.
        Assert.Equal(BaseDatos.Valor("SELECT MAX(MM1Mem) FROM Mem01"), Nro)

        Dialogos.AlAbrir(Of MM0101a)(Sub(f)
                                         ' The second opening must have loaded the saved text,
                                         ' which checks the read path.
                                         Leido = f.TxtMemo.Text
                                         ' The apostrophe checks the quote doubling done in
                                         ' Grabar.
                                         f.TxtMemo.Text = "Llamar al paciente O'Neil"
                                         f.BtnGrabar.PerformClick()
                                     End Sub)
        Call New MM0101a().PrgMEM0101a(enumMM1IDE.CltNro, 990001, "PACIENTE PRUEBA", Conex)

        Assert.Equal("Llamar al paciente", Leido)
        Dim Dt = BaseDatos.Leer("SELECT MM1Mem, MM1Txt FROM Mem01 WHERE MM1Ide = 1 AND MM1Cod = 990001")
        ' Still one row with the same number, so the second save updated the memo instead of
        ' inserting a new one.
        Assert.Equal(1, Dt.Rows.Count)
        Assert.Equal(Nro, Dt.Rows(0)("MM1Mem"))
        Assert.Equal("Llamar al paciente O'Neil", Dt.Rows(0)("MM1Txt"))
        ' No error box appeared in either pass.
        Assert.Empty(Dialogos.Mensajes)
    End Sub
End Class
