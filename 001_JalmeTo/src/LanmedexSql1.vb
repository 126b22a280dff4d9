Imports System.Data.OleDb

Imports System.IO ' Libreria de Entrada y Salida

''' <summary>
''' Form that collects a server address, user, password and SQL text, checks them, runs the SQL over
''' OLE DB through the IBMDA400 provider and passes the result table to another form. It can also
''' save those fields to a text file of numbered lines and load them back. The private fields below
''' are state shared between the event handlers and helper routines.
''' </summary>
Public Class LanmedexSql1
    ''' <summary>
    ''' Passed to both HsUtil.LanmedexConex and MenuSegu.LanmedexSys when the form loads.
    ''' </summary>
    Public StrSistema As String = "SQL"
    Public StrVersion As String = "26.0528.n"
    ''' <summary>
    ''' ValidaTodo compares this as text against FechaHoy, so it must stay in yyyy-MM-dd form.
    ''' </summary>
    Public StrExpira As String = "2034-07-21"

    ''' <summary>
    ''' Holds the result of the last query. LeerLibre replaces it with an empty table before each
    ''' run, LeerAS400 puts the first filled table here, and Mostrar_Datos passes it on.
    ''' </summary>
    Dim DttLeer As DataTable = Nothing  ' Lectura de Tablas Como tal
    Dim strComando As String  ' SENTENCIA DEL SQL

    Dim PrgTitulo As String = ": Consulta Tablas de Base de Datos"
    ''' <summary>
    ''' Starts as the current Date. The Load handler turns it into yyyy-MM-dd text before any
    ''' validation runs.
    ''' </summary>
    Dim FechaHoy = Date.Now()
    Dim MyUbicac As String
    ''' <summary>
    ''' This is the user profile folder plus Lanmedex\ConsultasSQL. It is the start folder of the
    ''' open dialog and the value ValidaDirectorio restores when the destination box is blank.
    ''' </summary>
    Dim RutaDefault As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Lanmedex", "ConsultasSQL")

    ' PARA BUSCAR PARAMETROS
    Dim MyArchivo As String
    Dim MyStream As System.IO.Stream = Nothing

    Dim TxtError As String
    ''' <summary>
    ''' Shared error flag: ValidaTodo clears it, each validator sets it and writes TxtError, and
    ''' callers test it afterwards to decide whether to go on.
    ''' </summary>
    Dim HayError As Boolean = False
    Dim HayParam As Boolean = False

    Dim StrLinea As String

    ''' <summary>
    ''' Holds the first two characters of the line just read, which is the prefix Ver_Que_Es
    ''' switches on.
    ''' </summary>
    Dim QueLine As String = " "
    Dim strlimpio As String = " "

    ''' <summary>
    ''' The left and top margins fix where Ajustar_Zize places TxtSql; the right and bottom margins
    ''' are the gaps it leaves to the form's edges.
    ''' </summary>
    Dim leftMargin As Integer = 214
    Dim topMargin As Integer = 100
    Dim rightMargin As Integer = 30
    Dim bottomMargin As Integer = 20

    Private Sub Sq9109a_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Ajustar_Zize()

        Me.Text = "www.vendor.example, Version: " & StrVersion & ",  Expira: " & StrExpira


        ' Titulo del Programa 
        PrgTitulo = Me.Name & PrgTitulo
        ' Fecha Actual de Instalacion
        FechaHoy = String.Format("{0:yyyy-MM-dd}", FechaHoy)

        ' Ubicacion Lanmedex Sistemas Generales.
        MyUbicac = Path.GetDirectoryName(RutaDefault)
        If Not Directory.Exists(MyUbicac) Then
            Directory.CreateDirectory(MyUbicac)
        End If

        ' Ubicacion de la Carpeta de Reportes y/o Consultas SQL
        ' Si no Existe la Carpeta CONSULTASSQL, Crearla para Parametros Opcionales
        If Not Directory.Exists(RutaDefault) Then
            Directory.CreateDirectory(RutaDefault)
        End If

        TxtDirectorio.Text = RutaDefault
        ' The connection object is built and handed to Entrada_Principal first; its engine,
        ' utility, user, password and path parameters are set only after that call returns.
        Lanmedex_SQL.Conex = New HsUtil.LanmedexConex(StrSistema)

        Lanmedex_SQL.SegLanmedex = New MenuSegu.LanmedexSys(StrSistema, StrVersion, StrExpira, " ", " ", " ")
        Lanmedex_SQL.SegLanmedex.Entrada_Principal(Lanmedex_SQL.Conex)

        Lanmedex_SQL.Conex.parCualMotor = "3"
        Lanmedex_SQL.Conex.parUtil = "HUTILBO"
        Lanmedex_SQL.Conex.parUsuario = "USUARIO1"
        Lanmedex_SQL.Conex.parPassword = "<PASSWORD>"
        ' The engine path comes from the application settings, not from the form's text box.
        Lanmedex_SQL.Conex.parRutaMotor = My.Settings.RutaMotor

        Me.Show()

    End Sub

    Private Sub ValidaTodo()
        TxtError = ""
        HayError = False

        ' Both sides are yyyy-MM-dd text here, so comparing them character by character gives date
        ' order, because year, month and day are zero-padded and in that order.
        If FechaHoy > StrExpira Then
            TxtError = "Su Licencia esta Vencida. Comuniquese con vendor.example"
            HayError = True
        End If

        ' Each check runs only if the earlier ones passed, so TxtError holds the first failure and
        ' focus stays on that box.
        If Not HayError Then ValidaIP()
        If Not HayError Then ValidaUsuario()
        If Not HayError Then ValidaClave()

        If Not HayError Then ValidaSentencia()

        If HayError Then MostrarError()
    End Sub

    Private Sub MostrarError()
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ' VALIDANDO INFORMACION
    Private Sub ValidaIP()
        If TxtRutaMotor.Text = "" Then
            TxtError = "Debe Colocar La Ubicacion(IP) o Nombre del Servidor"
            TxtRutaMotor.Focus()
            HayError = True
        End If
    End Sub
    Private Sub ValidaUsuario()
        ' The trimmed, upper-cased value is written back into the box, so it is also what goes
        ' into the connection string.
        TxtUsuario.Text = TxtUsuario.Text.Trim.ToUpper
        If TxtUsuario.Text = "" Then
            TxtError = "Debe Colocar Nombre del Usuario"
            TxtUsuario.Focus()
            HayError = True
        End If
    End Sub
    Private Sub ValidaClave()
        ' As with the user, the password is trimmed and upper-cased in the box before the
        ' connection string uses it.
        TxtPassword.Text = TxtPassword.Text.Trim.ToUpper
        If TxtPassword.Text.Length < 1 Then
            TxtError = "Debe Colocar su Password de entrada al Servidor "
            TxtPassword.Focus()
            HayError = True
        End If
    End Sub
    Private Sub ValidaSentencia()
        TxtSql.Text = TxtSql.Text.Trim
        If TxtSql.Text = "" Then
            TxtError = "Debe Escribir la Sentencia de SQL"
            TxtSql.Focus()
            HayError = True
        End If
    End Sub

    Private Sub ValidaNombre()
        TxtNombre.Text = TxtNombre.Text.Trim
        If TxtNombre.Text.Length < 1 Then
            TxtError = "Debe Asignarle un NOMBRE a su CONSULTA"
            TxtNombre.Focus()
            HayError = True
        End If
    End Sub
    Private Sub ValidaDirectorio()
        TxtDirectorio.Text = TxtDirectorio.Text.Trim
        ' A blank box is refilled with RutaDefault but still counts as an error, so the user sees
        ' the default and must press the button again to accept it.
        If TxtDirectorio.Text.Length < 1 Then
            TxtDirectorio.Text = RutaDefault
            TxtError = "Debe indicar el DIRECTORIO de DESTINO"
            TxtDirectorio.Focus()
            HayError = True
        Else
            If Not Directory.Exists(TxtDirectorio.Text) Then
                TxtError = "El DIRECTORIO de DESTINO, NO EXISTE"
                TxtDirectorio.Focus()
                HayError = True
            End If
        End If
    End Sub

    Private Sub Mostrar_Datos()

        ' The form is hidden while the result form runs and is shown again once Sq9109b returns.
        Me.Visible = False

        Dim Sq9109b As New SaguSql2
        Sq9109b.Sq9109b(DttLeer)

        Me.Visible = True

    End Sub

    ' EJECUTA LA SENTENCIA DE COMANDO
    Private Sub LeerLibre()

        Cursor = Cursors.WaitCursor
        strComando = TxtSql.Text

        ' DataTable resultado de filtrar los datos
        DttLeer = New DataTable

        ' If LeerAS400 fails, DttLeer stays the empty table created just above instead of keeping
        ' the previous result.
        LeerAS400()

        Cursor = Cursors.Default

    End Sub
    ' SI ES O NO UNA BASE DE DATOS AS400 O i5
    Private Sub LeerAS400()

        ' Rewrites the text before it is sent: " + " becomes || and RTRIM becomes TRIM, so
        ' "RTRIM(A) + B" turns into "TRIM(A) || B". Replace is case-sensitive here, so "rtrim", or
        ' a + without spaces around it, is left as is.
        strComando = Replace(strComando, " + ", " || ")
        strComando = Replace(strComando, "RTRIM", "TRIM")

        ' CADENA DE CONSULTA A LA BASE DE DATOS
        Dim StrCon As String = "Provider=IBMDA400; " &
               "Data Source =" & TxtRutaMotor.Text & "; " &
               "User ID=" & TxtUsuario.Text & "; " &
               "Password=" & TxtPassword.Text

        StrCon &= ";"

        ' conexion a la base de datos
        Dim Conexion As OleDbConnection = Nothing

        ' Creamos DataSet
        Dim DtsSqlLanmedex As New DataSet
        ' comando a Ejecutar en la base de datos
        Dim DtAdapTabla As OleDbDataAdapter

        Dim col As DataColumn

        Try
            Conexion = New OleDbConnection(StrCon)
            DtAdapTabla = New OleDbDataAdapter(strComando, Conexion)
            Conexion.Open()
            ' Fill runs the command and loads each result set into its own table; only Tables(0)
            ' is kept.
            DtAdapTabla.Fill(DtsSqlLanmedex)

            DttLeer = DtsSqlLanmedex.Tables(0)

            ' si es i5, todas las ñ pasan a ser ¥
            For Each col In DttLeer.Columns
                ' Column headers that come back with ¥ in place of Ñ are corrected; only the
                ' column names change, not the cell values.
                col.ColumnName = Replace(col.ColumnName, "¥", "Ñ")
            Next

            ' Llenar el Grid
            Mostrar_Datos()


        Catch ex As Exception
            ' Any exception from opening, filling, reading Tables(0) or from the result form
            ' itself ends up here and is shown only as a message.
            MessageBox.Show("AS/400 Error: (" & ex.Message & ")", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)

        Finally
            ' In a single-line If, every colon-separated statement belongs to the Then, so Close
            ' and Dispose both run only when the connection was created.
            If Conexion IsNot Nothing Then Conexion.Close() : Conexion.Dispose()
        End Try

    End Sub

    ' UBICAR Y ABRIR ARCHIVO
    Private Sub UbicaDirFile()

        MyUbicac = RutaDefault.Trim
        ' If the default folder has fewer than eight characters, the dialog starts in the current
        ' working directory instead.
        If MyUbicac.Length < 8 Then
            MyUbicac = Directory.GetCurrentDirectory()
        End If

        OpenFileDialog1.InitialDirectory = MyUbicac
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Only TEXT File (*.txt)|*.txt"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                MyArchivo = OpenFileDialog1.FileName
                ' Errors while reading the chosen file are caught here; an error while opening it
                ' is handled inside LeerTxt.
                LeerTxt()
            Catch ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If Not (MyStream Is Nothing) Then
                    MyStream.Close()
                End If
            End Try
        End If

    End Sub

    ' LEER ARCHIVO DE TEXTO .TXT
    Private Sub LeerTxt()
        ' Uses the Visual Basic file-number API with number 1, so FileClose(1) must run before
        ' that number can be opened again.
        Try
            ' ####### LEER EL ARCHIVO DE PARAMETROS
            FileOpen(1, MyArchivo, OpenMode.Input)
            HayError = False
        Catch
            TxtError = "No pude ABRIR el Archivo de Parametros en: " & MyArchivo
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            HayError = True
            Exit Sub
        End Try

        If Not HayError Then
            While Not EOF(1)
                StrLinea = LineInput(1)
                ' Lines of zero or one character are skipped, including the single-space first
                ' line the save routine writes.
                If StrLinea.Length > 1 Then
                    QueLine = StrLinea.Substring(0, 2)
                    Ver_Que_Es()
                End If
            End While
            FileClose(1)
            ' Formatting runs only after every line has been read, so continuation lines are
            ' already joined into TxtSql.
            Alinear_Comando()
        End If


    End Sub

    ' Ver Que Tipo de Linea es
    Private Sub Ver_Que_Es()

        strlimpio = StrLinea.Trim
        If strlimpio.Length < 2 Then Exit Sub

        ' Removes the two-character prefix from the untrimmed line, so a value keeps any spaces
        ' that followed the prefix.
        strlimpio = StrLinea.Remove(0, 2)

        ' Evaluando Numero de Linea
        Select Case QueLine


            ' These prefixes match the record lines written by BtnSGrabar_Click; a later line with
            ' the same prefix overwrites the earlier value.
            Case "1-"
                TxtNombre.Text = strlimpio
            Case "2-"
                TxtDirectorio.Text = strlimpio
            Case "3-"
                TxtSql.Text = strlimpio
            Case "4-"
                TxtRutaMotor.Text = strlimpio
            Case "5-"
                TxtUsuario.Text = strlimpio
            Case "6-"
                TxtPassword.Text = strlimpio
            Case Else
                ' Any other line is taken as a continuation of the SQL and appended with a space.
                ' For example, "3-Select A" followed by "  From T" gives "Select A From T".
                TxtSql.Text &= " " & StrLinea.Trim
        End Select


    End Sub

    ' Ajusta el Sql con Enter
    Private Sub Alinear_Comando()
        ' Text shorter than 20 characters is left as typed.
        If TxtSql.Text.Length < 20 Then Exit Sub
        ' Replace works on non-overlapping matches: a run of five spaces shrinks to three here and
        ' then becomes a line break plus tab at the final step.
        TxtSql.Text = TxtSql.Text.Replace("   ", " ")
        ' BY and by become By so that the " Group By " and " Order By" rules further down can
        ' match.
        TxtSql.Text = TxtSql.Text.Replace(" BY ", " By ")
        TxtSql.Text = TxtSql.Text.Replace(" by ", " By ")

        ' UNION
        TxtSql.Text = TxtSql.Text.Replace("Union ", "UNION ")
        ' Once the line above has turned "Union " into "UNION ", each union is placed on its own
        ' line.
        TxtSql.Text = TxtSql.Text.Replace("UNION ", vbCrLf + "UNION " + vbCrLf)

        ' With 
        TxtSql.Text = TxtSql.Text.Replace("With ", "With " + vbCrLf)

        ' Mov_table  alias
        TxtSql.Text = TxtSql.Text.Replace(" Mov_", " " + vbCrLf + "Mov_")

        ' As Clause
        TxtSql.Text = TxtSql.Text.Replace("AS(Select ", "As(Select ")
        TxtSql.Text = TxtSql.Text.Replace("as(Select ", "As(Select ")

        ' The two lines above bring AS( and as( to As(, so this one rule puts each such subquery
        ' on a new tab-indented line. Because As( has no space before Select, the " Select " rule
        ' below does not split it again.
        TxtSql.Text = TxtSql.Text.Replace("As(Select ", vbCrLf + vbTab + "As(Select ")

        TxtSql.Text = TxtSql.Text.Replace(" Select ", " " + vbCrLf + "Select ")

        ' Only these exact casings are matched; an all-capital FROM or WHERE, for example, stays
        ' on the same line.
        TxtSql.Text = TxtSql.Text.Replace(" From ", " " + vbCrLf + vbTab + "From ")
        TxtSql.Text = TxtSql.Text.Replace(" Left ", " " + vbCrLf + vbTab + "Left ")
        TxtSql.Text = TxtSql.Text.Replace(" Inner ", " " + vbCrLf + vbTab + "Inner ")


        TxtSql.Text = TxtSql.Text.Replace(" Group By ", " " + vbCrLf + vbTab + "Group By ")
        TxtSql.Text = TxtSql.Text.Replace(" ON ", " " + vbCrLf + "ON ")
        TxtSql.Text = TxtSql.Text.Replace(" Where ", " " + vbCrLf + vbTab + "Where ")
        TxtSql.Text = TxtSql.Text.Replace(" Order By", " " + vbCrLf + vbTab + "Order By")
        TxtSql.Text = TxtSql.Text.Replace("   ", " " + vbCrLf + vbTab)


    End Sub

    Private Sub LanmedexSql1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Ajustar_Zize()
    End Sub

    ''' <summary>
    ''' Called on load and on every resize. It stretches LblTit and TxtDirectorio to the right edge
    ''' and makes TxtSql fill the client area inside the four margins.
    ''' </summary>
    Private Sub Ajustar_Zize()
        ' Calculate new label1 size
        Dim labelWidth As Integer = Me.ClientSize.Width - (LblTit.Location.X + rightMargin)
        Dim labelHeight As Integer = LblTit.Height
        ' Remember to set a minimum size for the label (if needed).
        ' It's easier to do this before resizing the checking box.
        ' If your form doesn't collapse to a tiny size this isn't necessary.
        If labelWidth > 0 AndAlso labelHeight > 0 Then
            LblTit.Size = New Size(labelWidth, labelHeight)
        End If

        labelWidth = Me.ClientSize.Width - (TxtDirectorio.Location.X + rightMargin)
        labelHeight = TxtDirectorio.Height
        If labelWidth > 0 AndAlso labelHeight > 0 Then
            TxtDirectorio.Size = New Size(labelWidth, labelHeight)
        End If

        ' Calculate new textbox1 size and location.
        Dim textboxWidth As Integer = Me.ClientSize.Width - (leftMargin + rightMargin)
        Dim textboxHeight As Integer = Me.ClientSize.Height - (topMargin + bottomMargin)
        If textboxWidth > 0 AndAlso textboxHeight > 0 Then
            TxtSql.Size = New Size(textboxWidth, textboxHeight)
            TxtSql.Location = New Point(leftMargin, topMargin)
        End If
    End Sub

    Private Sub BtnSFile_Click(sender As Object, e As EventArgs) Handles BtnSFile.Click

        UbicaDirFile()

    End Sub

    ''' <summary>
    ''' ValidaTodo already shows its own message, and the query runs only when every check passes.
    ''' </summary>
    Private Sub BtnSEjecutar_Click(sender As Object, e As EventArgs) Handles BtnSEjecutar.Click

        ' VALIDA TODO
        ValidaTodo()

        ' EJECUTA CONSULTA 
        If Not HayError Then
            ' LEE LA BASE DE DATOS
            LeerLibre()

            Cursor = Cursors.Default
        End If

    End Sub

    ' Guarda las Instrucciones SQL
    Private Sub BtnSGrabar_Click(sender As Object, e As EventArgs) Handles BtnSGrabar.Click
        Dim documento As System.IO.StreamWriter = Nothing

        ' VALIDA TODO
        ValidaTodo()
        ' Saving needs all of ValidaTodo's checks plus a name and an existing destination folder.
        ' ValidaTodo has already shown its own errors, so only the two later checks are shown
        ' here.
        If Not HayError Then
            If Not HayError Then ValidaNombre()
            If Not HayError Then ValidaDirectorio()
            If HayError Then
                MostrarError()
                Exit Sub
            End If

            ' Abrir Archivo
            MyArchivo = TxtDirectorio.Text.Trim & Path.DirectorySeparatorChar & TxtNombre.Text.Trim
            ' Validando que tome la extension TXT
            If MyArchivo.Length > 5 Then
                ' A typed .TXT in any case becomes .txt, the name the open dialog's filter lists.
                If MyArchivo.Substring(MyArchivo.Length - 4, 4).ToLower = ".txt" Then
                    MyArchivo = MyArchivo.Remove(MyArchivo.Length - 4)
                End If
                ' For example, a name typed as ventas is saved as ventas.txt inside the
                ' destination folder.
                MyArchivo &= ".txt"
            End If

            ' Si ya existe y hay que destruir el contenido 
            If My.Computer.FileSystem.FileExists(MyArchivo) Then
                TxtError = "El Archivo: " & vbCrLf _
                    & TxtDirectorio.Text & Path.DirectorySeparatorChar & TxtNombre.Text & vbCrLf _
                    & "YA Existe. Quiere sustituirlo ?"

                Dim Resp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                ' Vamos a sustituirlo
                If Resp = DialogResult.Yes Then
                    ' Answering Yes opens the file with append set to False, which replaces its
                    ' contents; answering No sets HayError, so nothing is written.
                    documento = New System.IO.StreamWriter(MyArchivo, False)
                Else
                    HayError = True
                End If

            Else
                documento = New System.IO.StreamWriter(MyArchivo, True)
            End If

            If Not HayError Then
                ' This single-space line is ignored on reload, because LeerTxt skips lines shorter
                ' than two characters.
                documento.WriteLine(" ")
                documento.WriteLine("1-" & TxtNombre.Text.Trim)
                documento.WriteLine("2-" & TxtDirectorio.Text.Trim)
                ' TxtSql may contain the line breaks Alinear_Comando inserted, so the SQL can span
                ' several lines. On reload, those extra lines reach the Case Else branch of
                ' Ver_Que_Es and are appended back.
                documento.WriteLine("3-" & TxtSql.Text.Trim)
                documento.WriteLine("4-" & TxtRutaMotor.Text.Trim)
                documento.WriteLine("5-" & TxtUsuario.Text.Trim)
                ' The password is not kept in the file: line 6 stays blank, and loading it clears the box, so the user types it.
                documento.WriteLine("6-")

                ' The message shows the folder and name as typed, which may lack the .txt added to
                ' MyArchivo.
                TxtError = "Parametros Grabados en :" & vbCrLf _
                         & TxtDirectorio.Text & Path.DirectorySeparatorChar & TxtNombre.Text
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)

                documento.Close()
            End If
        End If


    End Sub

    Private Sub BtnSLibr_Click(sender As Object, e As EventArgs) Handles BtnSLibr.Click

        ' The form is hidden while Prg_Sa0201 runs and shown again when it returns.
        Visible = False

        Dim Sa0201 As New Sa0201
        Sa0201.Prg_Sa0201()

        Visible = True

    End Sub

    Private Sub BtnSExit_Click(sender As Object, e As EventArgs) Handles BtnSExit.Click
        Me.Close()

    End Sub


End Class
