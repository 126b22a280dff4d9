Imports System.IO
Imports System.Reflection

''' <summary>JalmeTo's main screen: load, save and run a query, and the checks before each.</summary>
Public Class LanmedexSql1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own form
    ''' from the constructor, and Dispose closes it afterwards.
    ''' </summary>
    Private f As LanmedexSql1
    ''' <summary>
    ''' The constructor deletes this temp folder with its contents and creates it again, so tests
    ''' that assert it holds no files start from an empty folder.
    ''' </summary>
    Private Dir As String = Path.Combine(Path.GetTempPath(), "JalmeToTests")

    Public Sub New()
        ' Runs before the form exists. Tests call it again with a DialogResult just before a click
        ' whose question they want answered.
        Dialogos.Iniciar()
        ' The folder is deleted recursively and recreated, so a file left by an earlier test
        ' cannot satisfy or break the Assert.Empty checks.
        If Directory.Exists(Dir) Then Directory.Delete(Dir, True)
        Directory.CreateDirectory(Dir)
        f = New LanmedexSql1
        ' Shown so the form's controls exist and Visible is true, which the execute test checks
        ' after its click.
        f.Show()
        ' Every field starts with a valid value, so each test fails only on the one field it
        ' changes; the Theory blanks exactly one field per case.
        f.TxtNombre.Text = "ventas" : f.TxtDirectorio.Text = Dir
        f.TxtRutaMotor.Text = "127.0.0.1" : f.TxtUsuario.Text = "usr1" : f.TxtPassword.Text = "clave"
        f.TxtSql.Text = "Select a.C1 From LIB.T1 a"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
    End Sub

    <Fact>
    Public Sub Cada_Boton_De_La_Barra_Muestra_Una_Imagen_Visible()
        ' CType to Bitmap throws if a button has no image or a non-Bitmap one. An alpha of 255 at
        ' the centre pixel rejects an image whose middle is transparent. b.Name in the message
        ' tells which button failed.
        For Each b As ToolStripItem In f.ToolStrip1.Items
            Dim Img = CType(b.Image, Drawing.Bitmap)
            Assert.True(Img.GetPixel(Img.Width \ 2, Img.Height \ 2).A = 255, b.Name)
        Next
    End Sub

    <Fact>
    Public Sub Salvar_Comando_Graba_El_Txt_Y_Pregunta_Antes_De_Sustituir()
        ' The saved file takes its name from TxtNombre plus ".txt", inside TxtDirectorio.
        Dim Arch = Path.Combine(Dir, "ventas.txt")
        f.BtnSGrabar.PerformClick()
        Assert.Equal({" ", "1-ventas", "2-" & Dir, "3-Select a.C1 From LIB.T1 a", "4-127.0.0.1", "5-USR1", "6-"}, File.ReadAllLines(Arch))
        ' The confirmation shows the path without the ".txt" extension.
        Assert.True(Dialogos.Dijo("Parametros Grabados en :" & vbCrLf & Path.Combine(Dir, "ventas")))

        f.TxtSql.Text = "Select 2"
        Dialogos.Iniciar(DialogResult.No)
        f.BtnSGrabar.PerformClick()
        Assert.True(Dialogos.Dijo("YA Existe. Quiere sustituirlo ?"))
        Assert.Equal("3-Select a.C1 From LIB.T1 a", File.ReadAllLines(Arch)(3))

        Dialogos.Iniciar(DialogResult.Yes)
        f.BtnSGrabar.PerformClick()
        Assert.Equal({" ", "1-ventas", "2-" & Dir, "3-Select 2", "4-127.0.0.1", "5-USR1", "6-"}, File.ReadAllLines(Arch))
    End Sub

    <Fact>
    Public Sub Ubicar_Archivos_Llena_Los_Campos_Y_Ordena_El_Sql()
        Dim Arch = Path.Combine(Dir, "leer.txt")
        File.WriteAllLines(Arch, {" ", "1-leer", "2-/otro/dir", "3-Select a.C1, b.C2 From LIB.T1 a Left Join LIB.T2 b ON a.C1 = b.C1",
                                  "Where a.C1 > 0 Order By a.C1", "4-10.1.1.1", "5-USR2", "6-CLAVE2"})
        ' Answers the file dialog with the file's path, as a user picking it would
        Dim Dlg As OpenFileDialog = f.OpenFileDialog1
        ' BtnSFile's click blocks inside the dialog, so the timer ticks inside the dialog's own
        ' message loop to fill in the path and click Open.
        Dim Reloj As New Timer With {.Interval = 100}
        AddHandler Reloj.Tick, Sub()
                                   ' Reflection reads FileDialog's non-public openSaveButton
                                   ' field. Until that button's form exists and is visible, the
                                   ' tick just returns and the timer fires again 100 ms later.
                                   Dim Boton = CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dlg), Button)
                                   If Boton.FindForm() Is Nothing OrElse Not Boton.FindForm().Visible Then Exit Sub
                                   ' The timer stops before the click, so it cannot fire a second
                                   ' time on a closed dialog.
                                   Reloj.Stop()
                                   CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dlg), ComboBox).Text = Arch
                                   Boton.PerformClick()
                               End Sub
        Reloj.Start()
        f.BtnSFile.PerformClick()

        Assert.Equal({"leer", "/otro/dir", "10.1.1.1", "USR2", "CLAVE2"}, {f.TxtNombre.Text, f.TxtDirectorio.Text, f.TxtRutaMotor.Text, f.TxtUsuario.Text, f.TxtPassword.Text})
        ' The loaded SQL is split so that From, Left Join, ON, Where and Order By each start a
        ' line. CR is removed and every line is trimmed, so line endings and indentation don't
        ' affect the comparison.
        Assert.Equal({"Select a.C1, b.C2", "From LIB.T1 a", "Left Join LIB.T2 b", "ON a.C1 = b.C1", "Where a.C1 > 0", "Order By a.C1"},
                     f.TxtSql.Text.Replace(vbCr, "").Split(CChar(vbLf)).Select(Function(l) l.Trim))
    End Sub

    <Fact>
    Public Sub Ejecutar_Comando_Llega_Al_Proveedor_Y_Muestra_Su_Error()
        ' With the constructor's values every check passes, so the click gets as far as the
        ' connection. Exactly one message follows, an error text, and the form stays open.
        f.BtnSEjecutar.PerformClick()
        Assert.Single(Dialogos.Mensajes)
        Assert.StartsWith("AS/400 Error: (", Dialogos.Mensajes(0))
        Assert.True(f.Visible)
    End Sub

    <Theory>
    <InlineData("TxtRutaMotor", "Debe Colocar La Ubicacion(IP) o Nombre del Servidor", "Ejecutar")>
    <InlineData("TxtUsuario", "Debe Colocar Nombre del Usuario", "Ejecutar")>
    <InlineData("TxtPassword", "Debe Colocar su Password de entrada al Servidor ", "Grabar")>
    <InlineData("TxtSql", "Debe Escribir la Sentencia de SQL", "Ejecutar")>
    <InlineData("TxtNombre", "Debe Asignarle un NOMBRE a su CONSULTA", "Grabar")>
    <InlineData("TxtDirectorio", "El DIRECTORIO de DESTINO, NO EXISTE", "Grabar")>
    Public Sub Valida_Cada_Dato_Antes_De_Ejecutar_O_Grabar(pCampo As String, pMensaje As String, pBoton As String)
        ' f.Controls(name) finds the box by its Name. TxtDirectorio is set to a missing subfolder
        ' rather than blank, so its existence check is the one that fires.
        f.Controls(pCampo).Text = If(pCampo = "TxtDirectorio", Path.Combine(Dir, "noexiste"), "")
        If pBoton = "Grabar" Then f.BtnSGrabar.PerformClick() Else f.BtnSEjecutar.PerformClick()
        ' The one expected message is the only one shown, so the checks stop at the first failure.
        ' No file in Dir proves the save never reached the disk.
        Assert.Equal({pMensaje}, Dialogos.Mensajes)
        Assert.Empty(Directory.GetFiles(Dir))
    End Sub

    <Fact>
    Public Sub Licencia_Vence_El_2034_07_21_Y_Vencida_No_Deja_Ejecutar_Ni_Grabar()
        ' The expiry is a yyyy-MM-dd string that also ends the window title.
        Assert.Equal("2034-07-21", f.StrExpira)
        Assert.EndsWith("Expira: 2034-07-21", f.Text)
        ' Setting it to yesterday must block both buttons with the same message, and nothing must
        ' be written.
        f.StrExpira = Date.Today.AddDays(-1).ToString("yyyy-MM-dd")
        f.BtnSEjecutar.PerformClick()
        f.BtnSGrabar.PerformClick()
        Assert.Equal({"Su Licencia esta Vencida. Comuniquese con vendor.example", "Su Licencia esta Vencida. Comuniquese con vendor.example"}, Dialogos.Mensajes)
        Assert.Empty(Directory.GetFiles(Dir))
    End Sub
End Class
