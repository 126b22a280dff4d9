Imports SaguFact

''' <summary>
''' Collections already applied to the AR documents (Clt12) in a period, for one agency,
''' customer or transaction (0 = all). A selected row comes back in RetornoCc1206a; the summary
''' by payment kind is CC1208a.
''' </summary>
Public Class CC1206a
    Public RetornoCc1206a As RetornoCc1206a = Nothing
    Dim PrgTitulo As String = "CC1206a: Cobranza Actualizada "
    Dim Dt12 As DataTable = Nothing
    Dim wAge As Integer = 0
    Dim wClt As Integer = 0
    Dim wTrn As Integer = 0
    Dim strTabla, strCampos, strFiltro, strOrden As String
    Dim tClt01 As String = "Clt01 "
    Dim tClt12 As String = "Clt12 "
    Dim tInv05 As String = "Inv05Trn "
    Dim TxtError As String = ""
    Dim HayError As Boolean = False

    ''' <summary>
    ''' Entry point from the customers menu: starts with today's collections of the working
    ''' agency and blocks until the form closes.
    ''' </summary>
    Public Sub PrgCc1206a()
        Text = Text & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        If Conex.parCualMotor = 3 Then
            tClt01 = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt01
            tClt12 = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt12
            tInv05 = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv05
        End If
        LblTit.Text = "Cobranza Actualizada en Cuentas por Cobrar" & vbCrLf & FacDTMem.ww01a.I01Nom.Trim
        TxtAge.Text = FacDTMem.ww02a.I02Age
        Dim wHoy As Date = Date.ParseExact(FacDTMem.ww00a.I00Hoy.Substring(0, 10), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        DtpDesde.Value = wHoy
        DtpHasta.Value = wHoy
        Ejecuta_Buscar()
        Me.ShowDialog()
    End Sub

    Private Sub Valida_Filtros()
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
        End If
    End Sub

    Private Sub Ejecuta_Buscar()
        Valida_Filtros()
        If HayError Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        strTabla = tClt12 & "a Left Join " & tClt01 & "n on n.C01Cod = a.C12Clt Left Join " & tInv05 & "t on t.I05Trn = a.C12Trn "
        strCampos = "a.C12IdeR, a.C12Seq, a.C12IdeR1, a.C12Age, a.C12Clt, RTrim(n.C01Nam) as C01Nam, a.C12Que, a.C12Fac, " &
                    "a.C12Trn, RTrim(t.I05Nom) as I05Nom, a.C12Femi, a.C12Bco, a.C12Chq, a.C12Mon, a.C12MonD, a.C12ClaN "
        strFiltro = "a.C12Cia = " & FacDTMem.ww01a.I01Cia &
                    " and a.C12Femi >= '" & DtpDesde.Value.ToString("yyyy-MM-dd") & "'" &
                    " and a.C12Femi <= '" & DtpHasta.Value.ToString("yyyy-MM-dd") & "'"
        If wAge > 0 Then strFiltro &= " and a.C12Age = " & wAge
        If wClt > 0 Then strFiltro &= " and a.C12Clt = " & wClt
        If wTrn > 0 Then strFiltro &= " and a.C12Trn = " & wTrn
        strOrden = "Order by a.C12Femi, a.C12Age, a.C12Clt, a.C12Que, a.C12Fac, a.C12Seq"
        Dt12 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        DGClt12.AutoGenerateColumns = False
        DGClt12.DataSource = Dt12
        Dim wMon As Decimal = 0, wMonD As Decimal = 0
        If Dt12.Rows.Count > 0 Then
            wMon = Dt12.Compute("Sum(C12Mon)", "")
            wMonD = Dt12.Compute("Sum(C12MonD)", "")
        End If
        LblCanReg.Text = "Registros: " & Dt12.Rows.Count
        LblMonBs.Text = Format(wMon, "N2")
        LblMonUs.Text = Format(wMonD, "N2")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DGClt12_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGClt12.CellClick
        If e.ColumnIndex < 0 Or e.RowIndex < 0 Then Exit Sub
        If DGClt12.Columns(e.ColumnIndex).Name.Trim.ToUpper <> "BTNSEL" Then Exit Sub
        ' RetornoCc1206a is set only here; closing by any other route leaves it Nothing.
        RetornoCc1206a = New RetornoCc1206a
        RetornoCc1206a.C12IdeR = DGClt12.CurrentRow.Cells("C12IdeR").Value
        RetornoCc1206a.C12IdeR1 = DGClt12.CurrentRow.Cells("C12IdeR1").Value
        Me.Close()
    End Sub

    Private Sub BtnResumen_Click(sender As Object, e As EventArgs) Handles BtnResumen.Click
        Valida_Filtros()
        If HayError Then Exit Sub
        Me.Visible = False
        Dim wCC1208a As New CC1208a
        wCC1208a.PrgCc1208a_Ver(wAge, wClt, DtpDesde.Value.ToString("yyyy-MM-dd"), DtpHasta.Value.ToString("yyyy-MM-dd"))
        Me.Visible = True
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Ejecuta_Buscar()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        If DGClt12.RowCount < 1 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DGClt12, "CC1206a")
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
