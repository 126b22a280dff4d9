' Shows the appointments in a date range, optionally narrowed to one attendant, one customer and
' the status picked in ComboCualApp, and opens other forms to create, repeat, view, modify or
' delete an appointment. Most actions run ValidaTodo and then CargarDt19: ValidaTodo builds a
' fresh wg19a filter from the date pickers and code boxes, and CargarDt19 reloads the grid from
' that filter. ValidaTodo must run first, because it replaces wg19a and CargarDt19, CrearCita and
' the report menus read it. HayError and TxtError carry the validation result, while
' UsaAutoComplete and NoDisparar are one-shot flags that stop the next change event from reacting.
Imports HSMenuClinic.Ge1005
Imports HSMenuClinic.Ge1100
Imports HSMenuClinic.Ge1900
Imports LanmedexComun.ClinDTMem
Imports LanmedexComun


Public Class Ge1901
    Private wg10a As ClGes10 = Nothing
    Private wg10b As ClGes10 = Nothing
    Private wg11a As ClGes11 = Nothing
    Private wg19a As ClGes19App = Nothing
    Private wg19b As ClGes19App = Nothing

    Private PrgTitulo As String = "Manage Customers Appointments.  Today's date: "
    Private TxtError As String
    Private HayError As Boolean = False

    Private UsaAutoComplete As Boolean = True
    Private NoDisparar As Boolean = False

    Private SavIde As Integer = 0
    Private SavClt As Integer = 0

    Private StrCualApp As String
    Private DateDes As Date
    Private DateHas As Date
    ''' <summary>
    ''' Set once when the form object is built and used only in the title label.
    ''' </summary>
    Private wrkDate As Date = ClinDTMem.wg00.G00Hoy

    Public Sub PrgGe1901a() 'Initial date: today. Alter this pattern to start with any specific day
        ParteComun1(0, ClinDTMem.wg00.G00Hoy, ClinDTMem.wg00.G00Hoy)
        ' A change of index raises ComboCualApp_SelectedIndexChanged, which validates the inputs
        ' and loads the first grid.
        ComboCualApp.SelectedIndex = 0 'Forzar cargue de citas
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The untyped parameters are converted implicitly when passed to ParteComun1's Integer and
    ''' String parameters.
    ''' </summary>
    Public Sub PrgGe1901b(pAttCod, pSemDes, pSemHas)
        ParteComun1(pAttCod, pSemDes, pSemHas)
        ComboCualApp.SelectedIndex = 0 'Forzar cargue de citas
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The start and end strings are converted to Date when assigned to the pickers; an attendant
    ''' code of zero or less leaves the code box unchanged.
    ''' </summary>
    Private Sub ParteComun1(pAttCod As Integer, pSemDes As String, pSemHas As String)
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & "}"

        LblTitulo.Text = PrgTitulo & String.Format("{0:MMM-dd-yyyy}", wrkDate)

        CargarAutoCompletar()

        If pAttCod > 0 Then TxtCodAtt.Text = pAttCod

        DTPDesde.Value = pSemDes
        DTPHasta.Value = pSemHas

        LblDiaD.Text = ClinDTMem.wSemana(DTPDesde.Value.DayOfWeek)
        LblDiaH.Text = ClinDTMem.wSemana(DTPHasta.Value.DayOfWeek)
    End Sub

    ''' <summary>
    ''' Both name boxes suggest from the same ClinDTMem.ACG11NamApe source; VerDirectorio calls this
    ''' again after a directory lookup.
    ''' </summary>
    Private Sub CargarAutoCompletar()
        BoxNamApeAtt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeAtt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe

        BoxNamApeCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeCus.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first one that sets HayError; ValidaDate never sets
    ''' it, so attendant and customer are the only possible failures.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = "" 'Se parte de cero Error
        ' A new object each time, so filter values from an earlier run never carry over.
        wg19a = New ClGes19App

        If HayError = False Then ValidaDate()

        If HayError = False Then ValidaAttendant()
        If HayError = False Then ValidaCustomer()

        MostrarError()
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    ''' <summary>
    ''' The attendant-name column is hidden when one attendant is filtered, since every row would
    ''' show the same name.
    ''' </summary>
    Private Sub CargarDt19()
        DgG19.Columns.Item("G11NamAtt").Visible = True
        If wg19a.G19Att > 0 Then DgG19.Columns.Item("G11NamAtt").Visible = False


        'Se detecta lo que se quiere ver: 99=ALL,  00=Solo las Abiertas, 01=Pacientes Esperando...etc.
        wg19a.G19Cia = ClinDTMem.wg01.G01CIA
        ' The first two characters of the selected item are read as the status number, e.g. an
        ' item beginning "01" gives 1.
        wg19a.wCualApp = CInt(ComboCualApp.SelectedItem.substring(0, 2))

        wg19a.strOrden = "Order by a.G19Date, a.G19Tim1, a.G19Ide"
        wg19a.LeeApp()

        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19a.Dt19App

        'CANTIDAD DE REGISTROS DE REFERENCIA
        LblCanReg.Text = "Selected: " & wg19a.Dt19App.Rows.Count
    End Sub

    ''' <summary>
    ''' The yyyy-MM-dd strings compare in the same order as the dates, so a string comparison is
    ''' enough to spot a reversed range.
    ''' </summary>
    Private Sub ValidaDate()
        DateDes = DTPDesde.Value
        DateHas = DTPHasta.Value

        wg19a.wFehDes = String.Format("{0:yyyy-MM-dd}", DateDes)
        wg19a.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)

        ' A start after the end is pulled back to the end date, giving a one-day range, and both
        ' pickers are rewritten to match.
        If wg19a.wFehDes > wg19a.wFehHas Then
            wg19a.wFehDes = wg19a.wFehHas
            DateDes = DateHas
            DTPDesde.Value = DateDes
            DTPHasta.Value = DateHas
        End If

        LblDiaD.Text = ClinDTMem.wSemana(DateDes.DayOfWeek)
        LblDiaH.Text = ClinDTMem.wSemana(DateHas.DayOfWeek)

    End Sub

    ''' <summary>
    ''' The attendant filter is cleared first, so an empty or zero code means no attendant filter
    ''' and no error.
    ''' </summary>
    Private Sub ValidaAttendant()
        wg10a = New ClGes10
        wg19a.G19Att = 0
        wg19a.G11NamAtt = ""

        If TxtCodAtt.Text.Length > 0 Then wg10a.G10Cod = TxtCodAtt.Text
        If wg10a.G10Cod = 0 Then Exit Sub

        '2) Si tiene contenido, validarlo
        wg10a.LeeUnAttendant()
        If wg10a.Existe Then
            wg19a.G19Att = wg10a.G10Cod
            wg19a.G11NamAtt = wg10a.G11NamApe.Trim

            ' Setting the name box raises BoxNamApeAtt_TextChanged with name parsing turned on.
            UsaAutoComplete = True
            BoxNamApeAtt.Text = wg10a.G11NamApe.Trim
        Else
            wg19a.G19Att = 0
            wg19a.G11NamAtt = ""
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            TxtCodAtt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Works like ValidaAttendant but looks the code up with LeeReg.
    ''' </summary>
    Private Sub ValidaCustomer()
        wg10b = New ClGes10
        wg19a.G19Cus = 0
        wg19a.G11NamCus = ""

        If TxtCodCus.Text.Length > 0 Then wg10b.G10Cod = TxtCodCus.Text

        If wg10b.G10Cod = 0 Then Exit Sub

        wg10b.LeeReg()
        If wg10b.Existe Then
            wg19a.G19Cus = wg10b.G10Cod
            wg19a.G11NamCus = wg10b.G11NamApe.Trim

            UsaAutoComplete = True
            BoxNamApeCus.Text = wg10b.G11NamApe.Trim
        Else
            TxtError = "The Customer Code Does Not Exist or Is'n a Patient"
            HayError = True
            TxtCodCus.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies only the validated attendant, customer and end date into a new object for Ge1901a;
    ''' nothing is created if validation failed.
    ''' </summary>
    Private Sub CrearCita()
        If HayError Then Exit Sub

        wg19b = New ClGes19App

        wg19b.G19Att = wg19a.G19Att
        wg19b.G11NamAtt = wg19a.G11NamAtt
        wg19b.G19Cus = wg19a.G19Cus
        wg19b.G11NamCus = wg19a.G11NamCus

        ' The end of the range is used as the proposed date; for a one-day range this is the shown
        ' day.
        wg19b.G19Date = wg19a.wFehHas   'Puede ser desde.  

        Dim ObjCls As Ge1901a = New Ge1901a
        ObjCls.PrgGe1901a(wg19b)

        LimpiaInput()
    End Sub

    ''' <summary>
    ''' SavIde is the G19Ide stored by DgG19_CellClick for the clicked row.
    ''' </summary>
    Private Sub CrearCopia()
        Dim objCp As Ge1901a1 = New Ge1901a1
        objCp.PrgGe1901Repeat(SavIde)
        LimpiaInput()
    End Sub

    Private Sub VerDetalle()
        Dim objDet As Ge1905a = New Ge1905a
        objDet.PrgGe1905a(SavIde)
    End Sub

    ''' <summary>
    ''' The edit may change or move rows, so the filter is rebuilt and the grid reloaded afterwards.
    ''' </summary>
    Private Sub ModificarCita()
        Dim objMod As Ge1901b = New Ge1901b
        objMod.PrgGe1901b(SavIde)
        ValidaTodo()
        CargarDt19()
    End Sub

    Private Sub EliminaApp()
        ' A level of 2 or more blocks the deletion, so only lower levels reach Ge1905a.
        If SegLanmedex.Wp03a.P03aNIV >= 2 Then
            HayError = True
            TxtError = "Option only for Security Level less or equal: 2"
            MostrarError()
            Exit Sub
        End If


        Dim objDet As Ge1905a = New Ge1905a
        objDet.PrgGe1905Eli(SavIde)

        ValidaTodo()
        CargarDt19()

    End Sub

    ''' <summary>
    ''' Reloads from the current wg19a without rereading the inputs, so callers run ValidaTodo first
    ''' when inputs may have changed.
    ''' </summary>
    Private Sub RefrescarSinValidar()
        HayError = False
        TxtError = ""
        CargarDt19()
    End Sub

    ''' <summary>
    ''' Reloads the grid and returns focus to the customer name for the next entry.
    ''' </summary>
    Private Sub LimpiaInput()
        RefrescarSinValidar()
        BoxNamApeCus.Focus()
    End Sub

    ''' <summary>
    ''' Parsing starts only when the text is longer than 10 characters, so short typed prefixes are
    ''' ignored; SeparaNamApeCod returns name, surname and code through its ByRef arguments.
    ''' </summary>
    Private Sub BoxNamApeAtt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeAtt.TextChanged
        If UsaAutoComplete Then
            If BoxNamApeAtt.Text.Length > 10 Then
                Dim wNamFullS As String = BoxNamApeAtt.Text
                Dim wCodigoN As Integer = 0
                Dim wNamS As String = ""
                Dim wApeS As String = ""
                ClinDTMem.SeparaNamApeCod(wNamFullS, wNamS, wApeS, wCodigoN)

                If wCodigoN > 0 Then
                    TxtCodAtt.Text = wCodigoN
                    ValidaTodo()
                    RefrescarSinValidar()
                End If
            End If
        End If

        ' Re-enabled here, so a False set by BtnDirAtt_Click suppresses only this one change.
        UsaAutoComplete = True
    End Sub


    Private Sub BoxNamApeCus_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeCus.TextChanged
        If UsaAutoComplete Then
            If BoxNamApeCus.Text.Length > 10 Then
                Dim wNamFullS As String = BoxNamApeCus.Text
                Dim wCodigoN As Integer = 0
                Dim wNamS As String = ""
                Dim wApeS As String = ""
                ClinDTMem.SeparaNamApeCod(wNamFullS, wNamS, wApeS, wCodigoN)

                If wCodigoN > 0 Then
                    TxtCodCus.Text = wCodigoN
                    ValidaTodo()
                    RefrescarSinValidar()
                End If
            End If
        End If

        UsaAutoComplete = True
    End Sub

    ''' <summary>
    ''' The form hides while the directory is shown; pQue is passed through unchanged. With no
    ''' selection the ByRef arguments keep their values, so callers that start pCod at 0 do nothing.
    ''' </summary>
    Private Sub VerDirectorio(pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        Me.Visible = False

        Dim ObjDir As Ge1106a = New Ge1106a
        ObjDir.PrgGe1106a(pQue, pNam, pApe)

        Me.Visible = True
        If ObjDir.RetornoGe1106a Is Nothing Then Exit Sub

        pCod = ObjDir.RetornoGe1106a.G10Cod
        pNam = ObjDir.RetornoGe1106a.G11Nam
        pApe = ObjDir.RetornoGe1106a.G11Ape
        CargarAutoCompletar()
    End Sub

    ''' <summary>
    ''' Only digits and Backspace reach the box; any key, even a rejected one, clears the name box
    ''' so it cannot show a name for another code.
    ''' </summary>
    Private Sub TxtCodAtt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodAtt.KeyPress
        Dim caracter As Char = e.KeyChar
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamApeAtt.Text <> "" Then
            BoxNamApeAtt.Text = ""
        End If
    End Sub

    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim caracter As Char = e.KeyChar
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamApeCus.Text <> "" Then
            BoxNamApeCus.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' NoDisparar lets BtnToday_Click change the index without a second validation and load; it is
    ''' reset here so only one change is skipped.
    ''' </summary>
    Private Sub ComboCualApp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCualApp.SelectedIndexChanged
        If NoDisparar = False Then
            ValidaTodo()
            RefrescarSinValidar()
        End If
        NoDisparar = False
    End Sub

    ''' <summary>
    ''' The action is chosen by the DataPropertyName of the current cell's column; button columns
    ''' store the row's G19Ide in SavIde for the action method.
    ''' </summary>
    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        If DgG19.RowCount <= 0 Then Exit Sub
        If DgG19.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub

        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
            SavIde = DgG19.CurrentRow.Cells.Item("G19Ide").Value
            VerDetalle()
        ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
            SavIde = DgG19.CurrentRow.Cells.Item("G19Ide").Value
            ModificarCita() 'Modifica la app solicitada <SavIde>
        ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnEli" Then
            SavIde = DgG19.CurrentRow.Cells.Item("G19Ide").Value
            EliminaApp() 'Elimina la app solicitada <SavIde>
        ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnRep" Then
            SavIde = DgG19.CurrentRow.Cells.Item("G19Ide").Value
            CrearCopia() 'Repite la app solicitada <SavIde> con los mismos datos
        ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "G11NamCus" Then
            TxtCodCus.Text = DgG19.CurrentRow.Cells.Item("G19Cus").Value
            ValidaTodo()
            If Not HayError Then RefrescarSinValidar()
        ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "G11NamAtt" Then
            TxtCodAtt.Text = DgG19.CurrentRow.Cells.Item("G19Att").Value
            ValidaTodo()
            If Not HayError Then RefrescarSinValidar()
        End If
    End Sub

    ''' <summary>
    ''' UsaAutoComplete is turned off so that writing the chosen name does not start name parsing
    ''' again before validation.
    ''' </summary>
    Private Sub BtnDirAtt_Click(sender As Object, e As EventArgs) Handles BtnDirAtt.Click
        Dim wNamS As String = "" : Dim wApeS As String = "" : Dim wCodigoN As Integer = 0
        VerDirectorio(83, wCodigoN, wNamS, wApeS)
        If wCodigoN > 0 Then
            TxtCodAtt.Text = wCodigoN
            UsaAutoComplete = False
            BoxNamApeAtt.Text = RTrim(wNamS) & " " & RTrim(wApeS)
            ValidaTodo()
        End If
    End Sub

    Private Sub BtnDirCus_Click(sender As Object, e As EventArgs) Handles BtnDirCus.Click
        Dim wNamS As String = "" : Dim wApeS As String = "" : Dim wCodigoN As Integer = 0
        VerDirectorio(81, wCodigoN, wNamS, wApeS)
        If wCodigoN > 0 Then
            TxtCodCus.Text = wCodigoN
            UsaAutoComplete = False
            BoxNamApeCus.Text = RTrim(wNamS) & " " & RTrim(wApeS)
            ValidaTodo()
        End If
    End Sub

    ''' <summary>
    ''' CrearCita checks HayError, so a failed validation stops the creation.
    ''' </summary>
    Private Sub BtnNewApp_Click(sender As Object, e As EventArgs) Handles BtnNewApp.Click
        ValidaTodo()
        CrearCita()
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
        RefrescarSinValidar()
    End Sub

    ''' <summary>
    ''' The index is changed with NoDisparar set, so validation and loading happen once, after both
    ''' dates are set.
    ''' </summary>
    Private Sub BtnToday_Click(sender As Object, e As EventArgs) Handles BtnToday.Click
        DTPDesde.Value = ClinDTMem.wg00.G00Hoy
        DTPHasta.Value = ClinDTMem.wg00.G00Hoy

        NoDisparar = True
        ComboCualApp.SelectedIndex = 0 'Forzar cargue de citas
        NoDisparar = False

        ValidaTodo()
        RefrescarSinValidar()
    End Sub

    ''' <summary>
    ''' A range returned by the Ge9106a calendar replaces both pickers; with no result nothing
    ''' changes.
    ''' </summary>
    Private Sub BtnWeek_Click(sender As Object, e As EventArgs) Handles BtnWeek.Click
        Dim ObjCal As Ge9106a = New Ge9106a
        ObjCal.PrgGe9106_Menos(-14)

        If ObjCal.RetornoGe9106a Is Nothing Then Exit Sub
        DTPDesde.Value = ObjCal.RetornoGe9106a.G91sIni
        DTPHasta.Value = ObjCal.RetornoGe9106a.G91sFin

        ValidaTodo()
        RefrescarSinValidar()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Passes the attendant code and date strings from the last validation held in wg19a.
    ''' </summary>
    Private Sub MenuVerGe1906b_Click(sender As Object, e As EventArgs) Handles MenuVerGe1906b.Click
        Me.Visible = False

        Dim ObjGe1906b As Ge1906b = New Ge1906b
        ObjGe1906b.PrgCG1906b_Uno(CStr(wg19a.G19Att), wg19a.wFehDes, wg19a.wFehHas)

        MenuRegreso()
    End Sub

    Private Sub MenuVerGe1906c_Click(sender As Object, e As EventArgs) Handles MenuVerGe1906c.Click
        Me.Visible = False

        Dim ObjGe1906c As Ge1906c = New Ge1906c
        ObjGe1906c.PrgCG1906c()

        MenuRegreso()
    End Sub

    Private Sub MenuVerGe1906d_Click(sender As Object, e As EventArgs) Handles MenuVerGe1906d.Click
        Me.Visible = False

        Dim ObjGe1906d As Ge1906d = New Ge1906d
        ObjGe1906d.PrgCG1906d()

        MenuRegreso()
    End Sub

    Private Sub MenuVerGe1909c_Click(sender As Object, e As EventArgs) Handles MenuVerGe1909c.Click
        Me.Visible = False

        Dim ObjGe1909c As Ge1909e = New Ge1909e
        ObjGe1909c.PrgCG1909c()

        MenuRegreso()
    End Sub

    ''' <summary>
    ''' Shows the form again after a report window closes and restores the default cursor.
    ''' </summary>
    Private Sub MenuRegreso()
        Me.Visible = True
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The step number is replaced by a blank so only the colour shows, e.g. 3 gives pink, 7 brown
    ''' and 20 black. A null step is read as 0, which matches no range and keeps the default colour.
    ''' </summary>
    Private Sub DgG19_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgG19.CellFormatting
        If DgG19.Columns(e.ColumnIndex).Name = "G19Step" Then
            If IsDBNull(e.Value) Then e.Value = "0"
            Dim wStep As Integer = CInt(CStr(e.Value))
            e.Value = " "

            If wStep = 1 Then e.CellStyle.BackColor = Color.Yellow
            If wStep >= 2 And wStep <= 4 Then e.CellStyle.BackColor = Color.Pink
            If wStep = 5 Then e.CellStyle.BackColor = Color.YellowGreen
            If wStep >= 6 And wStep <= 9 Then e.CellStyle.BackColor = Color.Brown
            If wStep >= 10 And wStep <= 12 Then e.CellStyle.BackColor = Color.Blue
            If wStep = 13 Then e.CellStyle.BackColor = Color.Red
            If wStep = 14 Then e.CellStyle.BackColor = Color.Orange
            If wStep >= 15 Then e.CellStyle.BackColor = Color.Black
        End If
    End Sub


End Class
