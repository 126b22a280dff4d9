' Lists a company's unpaid receivable documents up to a cut-off date, with an optional payer and
' customer filter, in a modal grid with totals. PrgCc1107a sets up the controls and runs
' ValidaTodo before showing the dialog. ValidaTodo is the single refresh path used by the entry
' point, the refresh button, code lookups and the grid actions. It checks the date, then the payer
' code, then the customer code, and loads the grid only if all pass. The fields SavClt, SavCus and
' FechaHasta carry the validated filters into CargarDt11.
Imports LanmedexComun

Public Class Cc1107a
    Dim wg10a As ClGes10 = Nothing
    Dim wC11a As ClClt11a = Nothing
    Dim PrgTitulo As String = "Accounts Receivables - Unpaid Bills "
    Dim TxtError As String = ""
    Dim MsgIniti As String = "Haga CLICK en: Payment Management para agregar TEXTO a la Factura."

    Dim HayError As Boolean = False
    Dim UsaAutoComplete As Boolean = True
    Dim SavClt As Integer = 0
    Dim SavCus As Integer = 0
    Dim DateHoy As Date = Nothing
    Dim DateHas As Date = Nothing
    Dim FechaHasta As String = ""
    Public Sub PrgCc1107a()
        FechaHasta = ClinDTMem.wg00.G00Hoy
        Comun()
        ValidaTodo()
        ' The initial hint replaces whatever ValidaTodo just displayed, keeping the colour it set.
        TxtError = MsgIniti
        MostrarError()

        ' ShowDialog blocks until BtnSalir closes the form, so every later refresh happens from
        ' event handlers.
        Me.ShowDialog()
    End Sub
    Private Sub Comun()
        Me.Text = Me.Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " + CStr(SegLanmedex.Wp03a.P03aNIV)
        LblTitulo.Text = PrgTitulo + vbCrLf + ClinDTMem.wg01.G01NAM.Trim
        BoxNamClt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamClt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe

        BoxNamCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamCus.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe


        DateHoy = CDate(ClinDTMem.wg00.G00Hoy)
        LblFechaHoy.Text = "Today's Date: " + String.Format("{0:MMM-dd-yyyy}", DateHoy)

        DTPHasta.Value = DateHoy
        TxtLate.Text = "0"

    End Sub
    ''' <summary>
    ''' Each validator runs only while HayError is False, so the first failure stops the chain. When
    ''' a check fails, CargarDt11 is skipped and the grid and totals keep their previous contents.
    ''' wC11a is recreated each time so name filters from an earlier pass do not carry over.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        wC11a = New ClClt11a
        If Not HayError Then ValidaDate()
        If Not HayError Then ValidaClt()
        If Not HayError Then ValidaCus()
        If Not HayError Then CargarDt11()
        MostrarError()
    End Sub
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        If HayError Then
            LblMsg.BackColor = Color.Maroon
        Else
            LblMsg.BackColor = LblTitulo.BackColor
        End If
        ' TxtError is cleared after display so the next message starts empty.
        TxtError = ""
    End Sub
    Private Sub CargarDt11()
        wC11a.C11Cia = ClinDTMem.wg01.G01CIA
        wC11a.C11Clt = SavClt
        wC11a.C11Cus = SavCus
        wC11a.wFehDes = ""
        ' An empty start date with LeeSoloPendientes set asks for pending documents up to
        ' FechaHasta only.
        wC11a.wFehHas = FechaHasta
        wC11a.LeeSoloPendientes = True
        wC11a.LeeReg()
        DgC11a.AutoGenerateColumns = False
        DgC11a.DataSource = wC11a.Dt11a
        Dim Net As Decimal = 0
        Dim Mov As Decimal = 0
        Dim Sal As Decimal = 0
        ' DataTable.Compute returns DBNull on an empty table and CDec would throw, so the sums
        ' stay 0 when no rows load.
        If wC11a.Dt11a.Rows.Count > 0 Then
            Net = CDec(wC11a.Dt11a.Compute("Sum(C11Net)", ""))
            Mov = CDec(wC11a.Dt11a.Compute("Sum(C11Mov)", ""))
            Sal = CDec(wC11a.Dt11a.Compute("Sum(C11Sal)", ""))
        End If
        LblC11Net.Text = Format(Net, "N2")
        LblC11Mov.Text = Format(Mov, "N2")
        LblC11Sal.Text = Format(Sal, "N2")
        LblCanReg.Text = "Documentos: " + CStr(wC11a.Dt11a.Rows.Count)
    End Sub
    ''' <summary>
    ''' A positive days-late count overrides the picker. For example, 30 sets the cut-off to today
    ''' minus 30 days. Otherwise the picker value is used as is. FechaHasta is kept as yyyy-MM-dd
    ''' text for wC11a.wFehHas.
    ''' </summary>
    Private Sub ValidaDate()
        Dim Late As Integer = 0
        If IsNumeric(TxtLate.Text) Then Late = CInt(TxtLate.Text)
        If Late > 0 Then
            Late = Late * -1
            DateHas = DateHoy.AddDays(Late)
            ' Changing DTPHasta.Value fires DTPHasta_ValueChanged, which clears TxtLate, so the
            ' count is written back below.
            DTPHasta.Value = DateHas

            If Late < 0 Then
                TxtLate.Text = CStr(Late * -1)
            End If
        End If
        DateHas = DTPHasta.Value
        FechaHasta = String.Format("{0:yyyy-MM-dd}", DateHas)
    End Sub
    ''' <summary>
    ''' A blank, non-numeric or zero code leaves SavClt at 0, meaning no payer filter, and is not an
    ''' error. An unknown code sets the error and returns focus to the code box.
    ''' </summary>
    Private Sub ValidaClt()
        wg10a = New ClGes10
        SavClt = 0
        wC11a.G11NamClt = ""
        If IsNumeric(TxtCodClt.Text) Then wg10a.G10Cod = CInt(TxtCodClt.Text)
        If wg10a.G10Cod = 0 Then Exit Sub

        wg10a.LeeReg()
        If wg10a.Existe Then
            SavClt = wg10a.G10Cod
            wC11a.G11NamClt = wg10a.G11NamApe.Trim
            UsaAutoComplete = True
            ' Setting the name raises BoxNamClt_TextChanged, which can run ValidaTodo again if the
            ' text yields a code.
            BoxNamClt.Text = wg10a.G11NamApe.Trim
        Else
            SavClt = 0
            wC11a.G11NamClt = ""
            TxtError = "The Payer Code Does Not Exist"
            HayError = True
            TxtCodClt.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Mirrors ValidaClt for the customer code, filling SavCus and the customer name on wC11a.
    ''' </summary>
    Private Sub ValidaCus()
        wg10a = New ClGes10
        SavCus = 0
        wC11a.G11NamCus = ""
        If IsNumeric(TxtCodCus.Text) Then wg10a.G10Cod = CInt(TxtCodCus.Text)
        If wg10a.G10Cod = 0 Then Exit Sub

        wg10a.LeeReg()
        If wg10a.Existe Then
            SavCus = wg10a.G10Cod
            wC11a.G11NamCus = wg10a.G11NamApe.Trim
            UsaAutoComplete = True
            BoxNamCus.Text = wg10a.G11NamApe.Trim
        Else
            SavCus = 0
            wC11a.G11NamCus = ""
            TxtError = "The Customer Code Does Not Exist"
            HayError = True
            TxtCodCus.Focus()
        End If
    End Sub
    Private Sub VerDetalle(pIde As Integer)
        Dim wCc105 As New Cc1105a
        wCc105.PrgCc1105a(pIde)
    End Sub
    ''' <summary>
    ''' The grid is reloaded after the payment form returns so a paid document drops out of the
    ''' pending list.
    ''' </summary>
    Private Sub PagarFactura(pIde As Integer)
        Dim wCc1201 As New Cc1201b
        wCc1201.PrgCc1201b_SoloUna(pIde)

        ValidaTodo()
    End Sub
    Private Sub Agregar_Texto(pIde As Integer)
        Dim wCc1101t As New Cc1101t
        wCc1101t.PrgCc1101t(pIde)

        ValidaTodo()
    End Sub

    ''' <summary>
    ''' Text longer than 10 characters is treated as a picked suggestion. SeparaNamApeCod extracts
    ''' the code from it into CodClt, which fills the code box and triggers a full refresh. The
    ''' False branch does nothing, and the flag is reset to True at the end.
    ''' </summary>
    Private Sub BoxNamClt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamClt.TextChanged
        If UsaAutoComplete = False Then

        Else
            If BoxNamClt.Text.Length > 10 Then
                Dim NamClt As String = BoxNamClt.Text
                Dim CodClt As Integer = 0
                Dim NamCodigo As String = ""
                Dim StrSubNam As String = ""

                ClinDTMem.SeparaNamApeCod(NamClt, NamCodigo, StrSubNam, CodClt)
                If CodClt > 0 Then
                    TxtCodClt.Text = CStr(CodClt)
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub
    Private Sub BoxNamCus_TextChanged(sender As Object, e As EventArgs) Handles BoxNamCus.TextChanged
        If UsaAutoComplete = False Then

        Else
            If BoxNamCus.Text.Length > 10 Then
                Dim NamClt As String = BoxNamCus.Text
                Dim CodClt As Integer = 0
                Dim NamCodigo As String = ""
                Dim StrSubNam As String = ""

                ClinDTMem.SeparaNamApeCod(NamClt, NamCodigo, StrSubNam, CodClt)
                If CodClt > 0 Then
                    TxtCodCus.Text = CStr(CodClt)
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub

    ''' <summary>
    ''' Only digits and backspace reach the box. Any keystroke blanks the name box so a stale name
    ''' does not stay beside a new code.
    ''' </summary>
    Private Sub TxtCodClt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodClt.KeyPress
        Dim KeyAscii As Char = e.KeyChar
        If (KeyAscii >= "0"c AndAlso KeyAscii <= "9"c) Or KeyAscii = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamClt.Text <> "" Then BoxNamClt.Text = ""
    End Sub
    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim KeyAscii As Char = e.KeyChar
        If (KeyAscii >= "0"c AndAlso KeyAscii <= "9"c) Or KeyAscii = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamCus.Text <> "" Then BoxNamCus.Text = ""
    End Sub
    Private Sub TxtLate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtLate.KeyPress
        Dim KeyAscii As Char = e.KeyChar
        If (KeyAscii >= "0"c AndAlso KeyAscii <= "9"c) Or KeyAscii = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


    Private Sub DgC11a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC11a.CellClick
        ' Header clicks (RowIndex -1) and clicks in column 0 are ignored.
        If DgC11a.RowCount <= 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        Dim Col As Integer = e.ColumnIndex

        If Col <= 0 Then Exit Sub
        ' Column names are compared trimmed and upper-cased, so the designer's letter case does
        ' not matter.
        Dim ColHead As String = DgC11a.Columns.Item(Col).Name.Trim.ToUpper

        ' The document id comes from the C11IDE cell of the current row and is passed to whichever
        ' action matches the clicked column.
        Dim Iden As Integer = CInt(DgC11a.CurrentRow.Cells("C11IDE").Value)
        If ColHead = "BTNPAY" Then
            PagarFactura(Iden)

        ElseIf ColHead = "BTNVER" Then
            VerDetalle(Iden)

        ElseIf ColHead = "C11TEX" Then
            Agregar_Texto(Iden)
        Else

        End If
    End Sub
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Picking a date by hand clears the days-late count so ValidaDate uses the picker value on the
    ''' next refresh.
    ''' </summary>
    Private Sub DTPHasta_ValueChanged(sender As Object, e As EventArgs) Handles DTPHasta.ValueChanged
        If TxtLate.Text.Length > 0 Then
            TxtLate.Text = ""
        End If
    End Sub
End Class
