' Shows a modal day grid of appointments for one date and department, with one row per attendant
' group and one column per 15-minute slot from 07:00 to 20:15. PrgCG1909b prepares the date and
' department list and opens the form. Changing the department, pressing refresh or returning from
' a child form runs ValidaTodo, which reads the picker date, loads appointments through ClGes19App
' and rebuilds the grid table, first its columns (CrearDT1) and then its rows and marks
' (CrearDT2). CrearDT2 writes "*" into booked cells, and the CellFormatting handler turns each "*"
' into a blank cell painted in the group's colour.
Imports HsUtil
Imports LanmedexComun

Public Class Ge1909b
    ''' <summary>
    ''' Proceso: Daily Work Plan, Appointments
    ''' </summary>
    Dim wg11 As ClGes11 = Nothing
    Dim wg19 As ClGes19App = Nothing
    ''' <summary>
    ''' Table bound to DgG19; CrearDT1 rebuilds it from scratch on every load and CrearDT2 fills it.
    ''' </summary>
    Dim wDT1 As DataTable

    Dim PrgTitulo As String = "Daily Work Plan, Appointments"
    Dim TxtError As String
    ''' <summary>
    ''' Set by any record that fails the time checks in CrearDT2; MostrarError paints the message
    ''' box maroon while it is true.
    ''' </summary>
    Dim HayError As Boolean = False

    Dim SavIde As Integer = 0
    ''' <summary>
    ''' Group code of the clicked row, passed to the detail form by VerDetalle.
    ''' </summary>
    Dim SavCod As String = "0"
    Dim w19Tim1 As String
    Dim w19Min1 As Integer
    ''' <summary>
    ''' Nam0 to Nam3, Hora and Minu are scratch values shared by CrearDT1 and CrearDT2 for building
    ''' slot column names such as Wt0915; CrearDT1 resets them because CrearDT2 changes them for
    ''' every record.
    ''' </summary>
    Dim Nam0 As String = ""
    Dim Nam1 As String = "Wt"
    Dim Nam2 As String = "00"
    Dim Nam3 As String = "00"
    Dim Hora As Integer = 7
    Dim Minu As Integer = 0
    Dim wColor As System.Drawing.Color

    ''' <summary>
    ''' Remembered between CellFormatting calls, so the name lookup runs only when the attendant
    ''' name differs from the previous cell's.
    ''' </summary>
    Dim SavColor As String = "Black"
    Dim SavNam As String = " "
    Dim SavDpt As String = ""

    ''' <summary>
    ''' Both hold the same day as yyyy-MM-dd text; the load and the detail form receive them as a
    ''' from/to range.
    ''' </summary>
    Dim DateDes As String
    Dim DateHas As String
    Dim WrkDate As Date

    Public Function PrgCG1909b() As String
        Text = Me.Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre.Trim +
               ", Level: " + CStr(SegLanmedex.Wp03a.P03aNIV)
        LblTitulo.Text = ClinDTMem.wg01.G01NAM.Trim + "   -   " + PrgTitulo

        ' The form opens on the G00Hoy date; ValidaTodo later overwrites both values from the
        ' picker.
        DateDes = ClinDTMem.wg00.G00Hoy
        DateHas = ClinDTMem.wg00.G00Hoy
        DTPDesde.Value = DateDes

        ' The department table is loaded once and kept in ClinDTMem, so later openings reuse it.
        If ClinDTMem.wg03d Is Nothing Then
            ClinDTMem.CargarGes03Dpt()
        End If

        CbG03Dpt.DataSource = ClinDTMem.wg03d.Dt03d

        CbG03Dpt.SelectedIndex = 0

        ' Modal: the function returns only after the form is closed, and it returns "Ok" whatever
        ' the user did.
        Me.ShowDialog()
        Return "Ok"
    End Function

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor

        ' A fresh loader object on each run, so no filter or data from the previous load carries
        ' over.
        wg19 = New ClGes19App

        ' ValidaDate sets no error, so with HayError just reset CargarDt19 runs on every call.
        If Not HayError Then ValidaDate()
        If Not HayError Then CargarDt19()

        MostrarError()     ' Se publica advertencia, si hubiere
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        ' Clearing the text means the next load starts with no message; HayError itself is reset
        ' by ValidaTodo.
        TxtError = ""
    End Sub

    Private Sub CargarDt19()
        wg19.G19Cia = ClinDTMem.wg01.G01CIA
        wg19.wFehDes = DateDes
        wg19.wFehHas = DateHas
        wg19.wCualApp = "10"
        wg19.wDpt = SavDpt
        ' CrearDT2 opens a new grid row whenever G19AttGru differs from the previous record, so
        ' all records of one group must arrive next to each other or that group appears in more
        ' than one row.
        wg19.strOrden = "Order by c.G19Att, G19Date, G19Tim1, a.G19Ide"
        wg19.LeeAppPorDpt()
        ' The order matters: CrearDT2 writes into the slot columns that CrearDT1 creates.
        CrearDT1()
        CrearDT2()
    End Sub

    Private Sub CrearDT1()
        Nam0 = ""
        Nam1 = "Wt"
        Nam2 = "00"
        Nam3 = "00"
        Hora = 7
        Minu = 0

        wDT1 = New DataTable
        wDT1.Columns.Add("G19AttGru", GetType(System.Int32))
        wDT1.Columns.Add("G11NamAtt", GetType(System.String))
        wDT1.Columns.Add("G10Color", GetType(System.String))

        ' Steps 15 minutes from 07:00; names are zero-padded to a fixed width so the text
        ' comparison with "Wt2015" works as a time comparison. The loop reaches Wt2045, but only
        ' Wt0700 through Wt2015 are added, 54 columns in all.
        While Hora < 21
            Nam2 = CStr(Hora)
            If Nam2.Length < 2 Then
                Nam2 = "0" + Nam2
            End If
            Nam3 = CStr(Minu)
            If Nam3.Length < 2 Then
                Nam3 = "0" + Nam3
            End If
            Nam0 = Nam1 + Nam2 + Nam3
            If Nam0 <= "Wt2015" Then
                wDT1.Columns.Add(Nam0, GetType(System.String))
            End If
            Minu = Minu + 15
            If Minu > 45 Then
                Minu = 0
                Hora = Hora + 1
            End If
        End While

        wDT1.Columns.Add("WError", GetType(System.String))

        wDT1.AcceptChanges()
    End Sub

    Private Sub CrearDT2()
        Dim wr19 As System.Data.DataRow
        Dim wGru As Integer = 0
        ' The starting row is only a placeholder; a row is added only once wGru holds a positive
        ' group value, so records with a group of 0 or less never reach the table.
        Dim wRow As DataRow = wDT1.NewRow

        For Each wr19 In wg19.Dt19App.Rows

            ' The previous group's row is added only when a new group begins; the last one is
            ' added after the loop.
            If wGru <> wr19("G19AttGru") Then  ' Cambio de Grupo colum1
                If wGru > 0 Then
                    wDT1.Rows.Add(wRow)
                End If

                wGru = wr19("G19AttGru")
                wRow = wDT1.NewRow
                wRow("G19AttGru") = wr19("G19AttGru")
                wRow("G11NamAtt") = wr19("G11NamAtt")
                wRow("G10Color") = wr19("G10Color")
                ' Every slot starts as a single space, so the grid shows blank cells and
                ' CellFormatting paints only the cells set to "*".
                wRow("Wt0700") = " "
                wRow("Wt0715") = " "
                wRow("Wt0730") = " "
                wRow("Wt0745") = " "
                wRow("Wt0800") = " "
                wRow("Wt0815") = " "
                wRow("Wt0830") = " "
                wRow("Wt0845") = " "
                wRow("Wt0900") = " "
                wRow("Wt0915") = " "
                wRow("Wt0930") = " "
                wRow("Wt0945") = " "
                wRow("Wt1000") = " "
                wRow("Wt1015") = " "
                wRow("Wt1030") = " "
                wRow("Wt1045") = " "
                wRow("Wt1100") = " "
                wRow("Wt1115") = " "
                wRow("Wt1130") = " "
                wRow("Wt1145") = " "
                wRow("Wt1200") = " "
                wRow("Wt1215") = " "
                wRow("Wt1230") = " "
                wRow("Wt1245") = " "

                wRow("Wt1300") = " "
                wRow("Wt1315") = " "
                wRow("Wt1330") = " "
                wRow("Wt1345") = " "
                wRow("Wt1400") = " "
                wRow("Wt1415") = " "
                wRow("Wt1430") = " "
                wRow("Wt1445") = " "
                wRow("Wt1500") = " "
                wRow("Wt1515") = " "
                wRow("Wt1530") = " "
                wRow("Wt1545") = " "
                wRow("Wt1600") = " "
                wRow("Wt1615") = " "
                wRow("Wt1630") = " "
                wRow("Wt1645") = " "
                wRow("Wt1700") = " "
                wRow("Wt1715") = " "
                wRow("Wt1730") = " "
                wRow("Wt1745") = " "
                wRow("Wt1800") = " "
                wRow("Wt1815") = " "
                wRow("Wt1830") = " "
                wRow("Wt1845") = " "
                wRow("Wt1900") = " "
                wRow("Wt1915") = " "
                wRow("Wt1930") = " "
                wRow("Wt1945") = " "
                wRow("Wt2000") = " "
                wRow("Wt2015") = " "
                wRow("WError") = " "

                ' The error flag is kept for the whole load. TxtError keeps only the last message
                ' found.
            End If

            '  Pintar cabecera
            w19Tim1 = wr19("G19Tim1")
            w19Min1 = CInt(wr19("G19Min1"))
            Hora = 0
            Minu = 0

            ' G19Tim1 is read as HH:MM, hours at positions 0-1 and minutes at 3-4; text shorter
            ' than 5 characters leaves Hora at 0, which fails the first check below.
            If Not (w19Tim1.Length < 5) Then
                Hora = CInt(w19Tim1.Substring(0, 2))
                Minu = CInt(w19Tim1.Substring(3, 2))
            End If

            ' A record that fails any check marks no slot, but its group row is still added, so
            ' the group shows with blank cells.
            If Hora < 7 Then
                TxtError = "Hora Inicial Menor a Programa"
                HayError = True
            Else
                If Minu > 59 Then
                    TxtError = "Minuto Inicial Errado"
                    HayError = True
                Else
                    ' Starts from 20:00 on are refused even though the columns run to 20:15.
                    If Hora >= 20 Then
                        TxtError = "Hora Inicial Mayor a Programa"
                        HayError = True
                    Else
                        If w19Min1 < 15 Then
                            TxtError = "Minutos de atencion menores a 15"
                            HayError = True
                        Else
                            ' Each pass marks one 15-minute slot, and any remainder takes a whole
                            ' slot. For example, 09:30 with 40 minutes marks Wt0930, Wt0945 and
                            ' Wt1000.
                            ' A start such as 09:10 is moved back to its slot, 09:00, with the
                            ' 10 minutes added to the length.
                            w19Min1 = w19Min1 + Minu Mod 15 : Minu = Minu - Minu Mod 15
                            While w19Min1 > 0
                                Nam1 = "Wt"
                                Nam2 = CStr(Hora)
                                If Nam2.Length < 2 Then
                                    Nam2 = "0" + Nam2
                                End If
                                Nam3 = CStr(Minu)
                                If Nam3.Length < 2 Then
                                    Nam3 = "0" + Nam3
                                End If
                                Nam0 = Nam1 + Nam2 + Nam3

                                ' Slots past 20:15 have no column and are skipped here, since
                                ' writing them would fail. For example, 19:30 with 90 minutes runs
                                ' six passes, marks Wt1930 to Wt2015 and drops Wt2030 and Wt2045.
                                If Nam0 <= "Wt2015" Then
                                    wRow(Nam0) = "*"
                                End If

                                w19Min1 = w19Min1 - 15
                                Minu = Minu + 15
                                If Minu > 45 Then
                                    Minu = 0
                                    Hora = Hora + 1
                                End If
                            End While

                            wDT1.AcceptChanges()
                        End If
                    End If
                End If
            End If
        Next wr19

        ' Adds the last group's row, which the group-change test above never reaches.
        If wGru > 0 Then
            wDT1.Rows.Add(wRow)
        End If
        wDT1.AcceptChanges()

        ' Only the columns defined on the grid are shown, matched to the table's columns by
        ' DataPropertyName.
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wDT1
        ' Counts grid rows, that is groups, not appointments.
        LblCanReg.Text = "Selected: " + CStr(wDT1.Rows.Count)
    End Sub

    Private Sub ValidaDate()
        WrkDate = DTPDesde.Value
        ' The same date is used for both ends, so the load covers a single day.
        DateDes = String.Format("{0:yyyy-MM-dd}", WrkDate)
        DateHas = String.Format("{0:yyyy-MM-dd}", WrkDate)
    End Sub

    Private Sub VerDetalle()
        ' The form is hidden while the detail form runs, and the grid is reloaded afterwards so
        ' changes made there appear.
        Me.Visible = False
        Dim wObj As New Ge1906b
        wObj.PrgCG1906b_Uno(SavCod, DateDes, DateHas)
        ValidaTodo()
        Me.Visible = True
    End Sub

    Private Sub DirectorioProfesional(ByRef pCod As String, ByRef pNam As String)
        Dim wCod As Integer = 0

        pCod = ""
        ' Two spaces are appended so Split returns at least two parts and Arr(1) exists even for
        ' an empty or one-word name; for example "Ana" becomes "Ana  ", giving "Ana" and an empty
        ' surname.
        pNam = pNam + "  "
        Dim Arr() As String = Split(pNam, " ")
        Dim wNam As String = Arr(0)
        Dim wApe As String = Arr(1)

        VerDirectorio(83, wCod, wNam, wApe)

        ' wCod stays 0 when the directory returns no selection; then pCod stays empty and pNam
        ' keeps the padded text.
        If wCod > 0 Then
            pCod = CStr(wCod)
            pNam = wNam + " " + wApe
        End If
    End Sub

    Private Sub VerDirectorio(pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        Me.Visible = False
        Dim wGes1106a As New Ge1106a
        wGes1106a.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        ' When nothing is returned, the ByRef values are left as they came in.
        If wGes1106a.RetornoGe1106a Is Nothing Then
            Exit Sub
        End If
        pCod = wGes1106a.RetornoGe1106a.G10Cod
        pNam = wGes1106a.RetornoGe1106a.G11Nam
        pApe = wGes1106a.RetornoGe1106a.G11Ape
    End Sub

    Private Sub DgG19_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgG19.CellClick
        ' A negative row index is a header click.
        If e.RowIndex < 0 Then Exit Sub
        If DgG19.RowCount > 0 Then
            If Not DgG19.CurrentRow.Index < 0 Then
                ' The action is chosen by the DataPropertyName of the clicked column: BtnVer opens
                ' the group's detail, and BtnMod edits the record whose G10Cod equals the group
                ' code.
                If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                    SavCod = CStr(DgG19.CurrentRow.Cells("G19AttGru").Value)
                    VerDetalle()
                ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
                    Dim wObjG10 As New ClGes10
                    wObjG10.G10Cod = CInt(DgG19.CurrentRow.Cells("G19AttGru").Value)
                    wObjG10.LeeReg()
                    ' The editor opens only when the record is found, and the grid is reloaded
                    ' after it closes.
                    If wObjG10.Existe Then
                        Dim wFrmG10 As New Ge1003a
                        wFrmG10.PrgGe1003a(wObjG10)
                        ValidaTodo()
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub BtnDirAtt_Click(sender As Object, e As EventArgs) Handles BtnDirAtt.Click
        Dim XCod As String = ""
        Dim XNam As String = ""

        DirectorioProfesional(XCod, XNam)
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub DgG19_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgG19.CellFormatting

        ' The slot cells take the colour from the G10Color value of their own row.
        If DgG19.Columns(e.ColumnIndex).Name = "G11NamAtt" Then
            Dim Holder As String = e.Value
            Holder = Holder.Trim()
            If Holder.Length > 0 Then
                If Not Holder = SavNam Then
                    SavNam = Holder
                    ' Single quotes in the name are doubled so the value stays one string literal
                    ' in the DataTable filter expression.
                    Dim Exp As String = "G11NamAtt = '" + SavNam.Replace("'", "''") + "'"
                    Dim foundRows() As System.Data.DataRow
                    foundRows = wDT1.Select(Exp)
                    If foundRows.Length > 0 Then
                        SavColor = foundRows(0)("G10Color")
                    End If
                End If
            End If
        End If

        ' Column names are compared as text; the slot columns Wt0700 to Wt2015 all fall inside
        ' this range.
        If DgG19.Columns(e.ColumnIndex).Name >= "Wt0600" And DgG19.Columns(e.ColumnIndex).Name <= "Wt2245" Then
            If e.Value IsNot Nothing Then
                If CStr(e.Value) = "*" Then
                    Try
                        Dim wDrv As DataRowView = CType(DgG19.Rows(e.RowIndex).DataBoundItem, DataRowView)
                        SavColor = CStr(wDrv("G10Color"))
                        wColor = System.Drawing.Color.FromName(SavColor)
                        e.CellStyle.BackColor = wColor
                        ' The star is replaced by a blank, so a booked slot shows only as colour.
                        e.Value = " "
                    Catch
                        ' Reached when the row has no bound DataRowView or its G10Color cannot be
                        ' read as text, such as a null value; the cell is then painted black.
                        e.CellStyle.BackColor = System.Drawing.Color.Black
                    End Try
                End If
            End If
        End If

    End Sub

    Private Sub CbG03Dpt_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CbG03Dpt.SelectedIndexChanged
        SavDpt = CStr(CbG03Dpt.SelectedValue)
        ' Only the text before the first colon is kept, trimmed and upper-cased; for example "abc
        ' : text" gives "ABC".
        Dim Arr() As String = SavDpt.Split(":"c)
        SavDpt = Arr(0).Trim.ToUpper

        ' *ALL is passed to the loader as an empty department value.
        If SavDpt = "*ALL" Then
            SavDpt = ""
        End If
        ' Every department change reloads the grid for the picker's current date.
        ValidaTodo()
    End Sub
End Class
