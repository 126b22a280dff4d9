' Lets the user filter comprobantes by identifier, type, year, period, number and system code,
' shows the matches in DgCon12, and hands one chosen row back to the caller. Both entry methods
' set the header and open the form modally, and ConCH1206b also pre-fills the filters and searches
' before the form appears. ValidaTodo rebuilds ww12 from the text boxes on each search and runs
' the field checks in a fixed order that stops at the first error. It then runs the query. Picking
' a row stores its values in RetornoCh1206a and closes the form, so the caller reads that field
' after the dialog returns.
Imports SaguComun

Public Class CH1206a

    ''' <summary>
    ''' Stays Nothing unless a row's BTNSEL cell is clicked, so callers check it after ShowDialog
    ''' returns.
    ''' </summary>
    Public RetornoCh1206a As RetornoCh1206a = Nothing

    Dim ww12 As clCon12 = Nothing
    Dim Titulo As String
    Dim TxtError As String
    Dim HayError As Boolean
    Dim C08Nom As String = ""
    ''' <summary>
    ''' Identifier of the row whose BTNVER cell was clicked, passed on by VerDetalle.
    ''' </summary>
    Dim w12IdeCpb As Integer

    Sub ConCH1206a()
        Titulo = Me.Name + ": Consulta Comprobantes de Contabilidad "
        ' Only the year is preset, and no search runs until the user asks for one.
        TxtC12Ejr.Text = ConDTMem.wCon01c.C01Ejr
        Entrada_Comun()
    End Sub

    Sub ConCH1206b(ByVal pWW12 As clCon12)
        Titulo = Me.Name + ": Consulta Comprobantes de Contabilidad "
        ww12 = pWW12
        TxtC12TIP.Text = ww12.C12Tip
        TxtC12Ejr.Text = ww12.C12Ejr
        TxtC12Pdo.Text = ww12.C12Pdo
        TxtC12IdeCpb.Text = ww12.C12IdeCpb
        TxtC12CPB.Text = ww12.C12CPB
        ' ValidaTodo replaces ww12 with a new object built from these text boxes, so the passed
        ' object only supplies starting values; the grid is filled before the form appears.
        ValidaTodo()
        Entrada_Comun()
    End Sub

    Private Sub Entrada_Comun()
        Me.Text = Me.Name + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim +
                  ", Nivel: " + SegSagu.Wp03a.P03aNIV.ToString
        ' Appends on every call, so the label grows if the same form instance is entered twice.
        LblTit.Text = LblTit.Text + vbNewLine + ConDTMem.wCon01c.C01NomL.Trim
        ' Blocks until the form closes.
        ShowDialog()
    End Sub

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        ww12 = New clCon12
        ww12.C12Cia = ConDTMem.wCon01c.C01Cia
        ' ValidaIde runs first because a nonzero identifier clears the other filter boxes, which
        ' makes the later checks leave their fields at 0 or empty.
        If HayError = False Then ValidaIde()
        If HayError = False Then ValidaTip()
        If HayError = False Then ValidaEjr()
        If HayError = False Then ValidaPdo()
        If HayError = False Then ValidaCpb()
        If HayError = False Then ValidaSys()
        If HayError = False Then BuscarCon12CPB()
        If HayError Then
            MessageBox.Show(TxtError, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ValidaTip()

        ww12.C12Tip = 0
        If TxtC12TIP.Text.Length < 1 Then
            Exit Sub
        End If
        ww12.C12Tip = CInt(TxtC12TIP.Text)
        ' Zero is treated like an empty box: the field stays 0 and the text is cleared.
        If ww12.C12Tip = 0 Then
            TxtC12TIP.Text = ""
            Exit Sub
        End If
        ' The wCon08a table is loaded on first use and reused after that.
        If ConDTMem.wCon08a Is Nothing Then
            ConDTMem.CargarCon08a()
        End If
        ConDTMem.wCon08a.ValidarTipCpb(ww12.C12Tip, C08Nom)
        If ConDTMem.wCon08a.HayError Then
            HayError = True
            TxtError = ConDTMem.wCon08a.TxtError
            TxtC12TIP.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub ValidaEjr()

        ww12.C12Ejr = 0
        If TxtC12Ejr.Text.Length < 1 Then
            Exit Sub
        End If
        ' Exactly four characters are required, so 21 is rejected and 2021 becomes 2021.
        If TxtC12Ejr.Text.Length <> 4 Then
            TxtError = "Ejercicio debe tener 4 caracteres. Ejemplo: 2021 "
            HayError = True
            TxtC12Ejr.Focus()
            Exit Sub
        End If
        ww12.C12Ejr = CInt(TxtC12Ejr.Text)
    End Sub

    Private Sub ValidaPdo()

        ww12.C12Pdo = 0
        If TxtC12Pdo.Text.Length < 1 Then
            Exit Sub
        End If
        ww12.C12Pdo = CInt(TxtC12Pdo.Text)
        If ww12.C12Pdo = 0 Then
            TxtC12Pdo.Text = ""
            Exit Sub
        End If
        ' Values 1 through 55 pass; for example, 13 is kept and 56 sets the error.
        If ww12.C12Pdo > 55 Then
            TxtError = "Periodo Errado o Fuera de Rango"
            HayError = True
            TxtC12Pdo.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub ValidaCpb()

        ww12.C12CPB = 0
        If TxtC12CPB.Text = "" Then
            Exit Sub
        End If
        ww12.C12CPB = CInt(TxtC12CPB.Text)
        If ww12.C12CPB = 0 Then
            TxtC12CPB.Text = ""
            Exit Sub
        End If
    End Sub

    Private Sub ValidaIde()

        ww12.C12IdeCpb = 0
        If TxtC12IdeCpb.Text = "" Then
            Exit Sub
        End If
        Dim wIde As Integer
        ' TryParse returns False for values too large for Integer, such as ten nines, so they get
        ' the message instead of an exception.
        If Not Integer.TryParse(TxtC12IdeCpb.Text, wIde) Then
            TxtError = "Identificador de Comprobante Errado o Fuera de Rango"
            HayError = True
            TxtC12IdeCpb.Focus()
            Exit Sub
        End If
        ww12.C12IdeCpb = wIde
        If ww12.C12IdeCpb = 0 Then
            TxtC12IdeCpb.Text = ""
        Else
            TxtC12TIP.Text = ""
            TxtC12CPB.Text = ""
            TxtC12Ejr.Text = ""
            TxtC12Pdo.Text = ""
            TxtC12Sys.Text = ""
        End If
    End Sub

    Private Sub ValidaSys()
        ' Stored trimmed and upper-cased, so " ab " becomes "AB"; empty input gives an empty
        ' string.
        ww12.C12Sys = TxtC12Sys.Text.Trim.ToUpper
    End Sub

    Private Sub BuscarCon12CPB()
        Me.Cursor = Cursors.WaitCursor
        ' The grid is bound to ww12.Dt12 after this call and uses its designed columns, not
        ' generated ones.
        ww12.LeeReg()

        LblCanReg.Text = "Comprobantes: " + ww12.Dt12.Rows.Count.ToString + " "
        DgCon12.AutoGenerateColumns = False
        DgCon12.DataSource = ww12.Dt12
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        ' If a check fails, ValidaTodo has already shown the message and this handler stops.
        ValidaTodo()
        If HayError Then
            Exit Sub
        End If
        BuscarCon12CPB()
    End Sub

    Private Sub VerDetalle()
        Dim FrmVer As New CH1205a
        FrmVer.ContCH1205a(w12IdeCpb)
    End Sub

    Private Sub TxtC12TIP_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtC12TIP.DoubleClick
        Dim FrmCon08 As CH0806a = New CH0806a
        FrmCon08.ConCh0806a(0, Nothing)
        ' Nothing means the picker closed without a choice, and the filters are left unchanged.
        If FrmCon08.RetornoCh0806a Is Nothing Then
            Exit Sub
        End If
        TxtC12TIP.Text = FrmCon08.RetornoCh0806a.C08TIP
        C08Nom = FrmCon08.RetornoCh0806a.C08NOM
        ValidaTodo()
        If HayError Then
            Exit Sub
        End If
        BuscarCon12CPB()
    End Sub

    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC12IdeCpb.KeyPress, TxtC12TIP.KeyPress, TxtC12Pdo.KeyPress, TxtC12Ejr.KeyPress, TxtC12CPB.KeyPress
        Dim swValido As Boolean
        Dim caracter As Char = e.KeyChar

        ' Only digits and Backspace are let through; Handled = True discards any other key.
        swValido = (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = ChrW(Keys.Back)
        e.Handled = Not swValido
    End Sub

    Private Sub DgCon12_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgCon12.CellClick
        If DgCon12.RowCount <= 0 Then
            Exit Sub
        End If
        Dim w_xColumNum As Integer = e.ColumnIndex
        ' Clicks on the row header give column index -1, and clicks on a column header give row index -1.
        If w_xColumNum < 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        Dim w_xColumName As String = DgCon12.Columns(w_xColumNum).Name.Trim.ToUpper
        Select Case w_xColumName
            ' BTNVER opens a detail view and keeps this form open, BTNSEL returns the row and
            ' closes the form, and clicks on other columns do nothing.
            Case "BTNVER"
                w12IdeCpb = DgCon12.CurrentRow.Cells("C12IdeCpb").Value
                VerDetalle()
                Exit Sub
            Case "BTNSEL"
                RetornoCh1206a = New RetornoCh1206a
                RetornoCh1206a.C12IdeCpb = DgCon12.CurrentRow.Cells("C12IDECPB").Value
                ' The company comes from ww12, set in ValidaTodo, rather than from the grid.
                RetornoCh1206a.C12Cia = ww12.C12Cia
                RetornoCh1206a.C12Ejr = DgCon12.CurrentRow.Cells("C12Ejr").Value
                RetornoCh1206a.C12Pdo = DgCon12.CurrentRow.Cells("C12Pdo").Value
                RetornoCh1206a.C12Tip = DgCon12.CurrentRow.Cells("C12Tip").Value
                RetornoCh1206a.C12Cpb = DgCon12.CurrentRow.Cells("C12Cpb").Value
                RetornoCh1206a.C12Feh = DgCon12.CurrentRow.Cells("C12Feh").Value
                Close()
                Exit Sub
            Case Else
        End Select
    End Sub

    Private Sub BtnBuscar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        ' Closing here leaves RetornoCh1206a as Nothing.
        Close()
    End Sub

End Class
