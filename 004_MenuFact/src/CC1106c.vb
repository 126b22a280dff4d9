Imports SaguFact

''' <summary>
''' AR documents (Clt11) of one company issued between two dates, for one agency or all, with
''' their balance; a row opens the document (CC1105a).
''' </summary>
Public Class CC1106c
    Dim PrgTitulo As String = "CC1106c: Documentos por Fecha "
    Dim Dt11 As DataTable = Nothing
    Dim wCia As Integer = 0
    Dim wAge As Integer = 0
    Dim wClt As Integer = 0
    Dim wTrn As Integer = 0
    Dim wCorr As Integer = 0
    Dim strTabla, strCampos, strFiltro, strOrden As String
    Dim tClt01 As String = "Clt01 "
    Dim tClt11 As String = "Clt11 "
    Dim tInv05 As String = "Inv05Trn "
    Dim TxtError As String = ""
    Dim HayError As Boolean = False

    ''' <summary>
    ''' Entry point: company, agency (0 = all) and a document counter that the screen does not use.
    ''' Starts with the documents of the current month and blocks until the form closes.
    ''' </summary>
    Public Sub PrgCC1106c(pCia As Integer, pAge As Integer, pCorr As Integer)
        Text = Text & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        If Conex.parCualMotor = 3 Then
            tClt01 = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt01
            tClt11 = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt11
            tInv05 = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv05
        End If
        wCia = pCia
        wCorr = pCorr
        LblTit.Text = "Documentos de Cuentas por Cobrar por Fecha de Emision" & vbCrLf & FacDTMem.ww01a.I01Nom.Trim
        TxtAge.Text = IIf(pAge > 0, pAge, "")
        Dim wHoy As Date = Date.ParseExact(FacDTMem.ww00a.I00Hoy.Substring(0, 10), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        DtpDesde.Value = New Date(wHoy.Year, wHoy.Month, 1)
        DtpHasta.Value = wHoy
        Ejecuta_Buscar()
        Me.ShowDialog()
    End Sub

    Private Sub Ejecuta_Buscar()
        HayError = False
        wAge = 0
        If IsNumeric(TxtAge.Text) Then wAge = CInt(TxtAge.Text)
        wClt = 0
        If IsNumeric(TxtClt.Text) Then wClt = CInt(TxtClt.Text)
        wTrn = 0
        If IsNumeric(TxtTrn.Text) Then wTrn = CInt(TxtTrn.Text)
        If DtpDesde.Value.Date > DtpHasta.Value.Date Then
            TxtError = "La Fecha Desde no puede ser mayor que la Fecha Hasta"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True
            Exit Sub
        End If
        Buscar_Documentos()
    End Sub

    Private Sub Buscar_Documentos()
        Me.Cursor = Cursors.WaitCursor
        strTabla = tClt11 & "a Left Join " & tClt01 & "n on n.C01Cod = a.C11Clt Left Join " & tInv05 & "t On t.I05Trn = a.C11Trn "
        strCampos = "a.C11IdeR, a.C11Seq, a.C11Cia, a.C11Age, a.C11Clt, RTrim(n.C01Nam) as C01Nam, a.C11Que, a.C11Fac, " &
                    "a.C11Trn, RTrim(t.I05Nom) as I05Nom, a.C11Femi, a.C11Fvcm, a.C11Net, a.C11NetD, a.C11Sal, a.C11SalD "
        strFiltro = "a.C11Cia = " & wCia &
                    " and a.C11Femi >= '" & DtpDesde.Value.ToString("yyyy-MM-dd") & "'" &
                    " and a.C11Femi <= '" & DtpHasta.Value.ToString("yyyy-MM-dd") & "'"
        If wAge > 0 Then strFiltro &= " and a.C11Age = " & wAge
        If wClt > 0 Then strFiltro &= " and a.C11Clt = " & wClt
        If wTrn > 0 Then strFiltro &= " and a.C11Trn = " & wTrn
        If ChkPendientes.Checked Then strFiltro &= " and a.C11Sal <> 0"
        strOrden = "Order by a.C11Femi, a.C11Age, a.C11Que, a.C11Fac, a.C11Seq"
        Dt11 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        DGClt11.AutoGenerateColumns = False
        DGClt11.DataSource = Dt11
        Dim wNet As Decimal = 0, wSal As Decimal = 0, wSalD As Decimal = 0
        If Dt11.Rows.Count > 0 Then
            wNet = Dt11.Compute("Sum(C11Net)", "")
            wSal = Dt11.Compute("Sum(C11Sal)", "")
            wSalD = Dt11.Compute("Sum(C11SalD)", "")
        End If
        LblCanReg.Text = "Documentos: " & Dt11.Rows.Count
        LblNeto.Text = Format(wNet, "N2")
        LblSaldoBs.Text = Format(wSal, "N2")
        LblSaldoUs.Text = Format(wSalD, "N2")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DGClt11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGClt11.CellClick
        If e.ColumnIndex < 0 Or e.RowIndex < 0 Then Exit Sub
        If DGClt11.Columns(e.ColumnIndex).Name.Trim.ToUpper <> "BTNVER" Then Exit Sub
        Dim wIde As Integer = DGClt11.CurrentRow.Cells("C11IdeR").Value
        Dim wSeq As Integer = DGClt11.CurrentRow.Cells("C11Seq").Value
        ' This form stays hidden while CC1105a runs and the list is read again afterwards.
        Me.Visible = False
        Dim Fac1105a As New CC1105a
        Fac1105a.PrgCC1105b(wIde, wSeq)
        Me.Visible = True
        Buscar_Documentos()
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Ejecuta_Buscar()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        If DGClt11.RowCount < 1 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DGClt11, "CC1106c")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAge.KeyPress, TxtClt.KeyPress, TxtTrn.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
