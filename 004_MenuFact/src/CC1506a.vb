Imports SaguFact

''' <summary>
''' Daily collection (Clt15): the payments taken in a period, with the ones not yet applied to
''' the AR documents marked pending, the summary by payment kind, and deletion of a payment.
''' </summary>
Public Class CC1506a
    Dim ww15a As clClt15a = Nothing
    Dim ww15r As clClt15a = Nothing
    Dim PrgTitulo As String = "CC1506a: Cobranza Diaria "
    Dim wAge As Integer = 0
    Dim wClt As Integer = 0
    Dim wTrn As Integer = 0
    Dim TxtError As String = ""
    Dim HayError As Boolean = False

    ''' <summary>
    ''' Entry point from the collection header (CC1201): today's collection of the working agency.
    ''' </summary>
    Public Sub PrgCc1506a()
        PrgCc1506b(0, FacDTMem.ww02a.I02Age, "", "", 0, " ")
    End Sub

    ''' <summary>
    ''' Entry point with filters: customer, agency, period as 'yyyy-MM-dd' texts (empty = today),
    ''' transaction (0 = all) and pVer "P" for the pending payments only. Blocks until the form
    ''' closes.
    ''' </summary>
    Public Sub PrgCc1506b(pClt As Integer, pAge As Integer, pDes As String, pHas As String, pTrn As Integer, pVer As String)
        Text = Text & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        LblTit.Text = "Cobranza Diaria" & vbCrLf & FacDTMem.ww01a.I01Nom.Trim
        TxtAge.Text = IIf(pAge > 0, pAge, "")
        TxtClt.Text = IIf(pClt > 0, pClt, "")
        TxtTrn.Text = IIf(pTrn > 0, pTrn, "")
        If pDes Is Nothing OrElse pDes.Trim.Length < 10 Then pDes = FacDTMem.ww00a.I00Hoy
        If pHas Is Nothing OrElse pHas.Trim.Length < 10 Then pHas = FacDTMem.ww00a.I00Hoy
        DtpDesde.Value = Date.ParseExact(pDes.Substring(0, 10), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        DtpHasta.Value = Date.ParseExact(pHas.Substring(0, 10), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        ChkPendientes.Checked = (pVer IsNot Nothing AndAlso pVer.Trim.ToUpper = "P")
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
        ww15a = New clClt15a
        ww15a.C15Cia = FacDTMem.ww01a.I01Cia
        ww15a.C15Age = wAge
        ww15a.C15Cod = wClt
        ww15a.C15Trn = wTrn
        ww15a.TodasLasCuotas = True
        ww15a.wFehDes = DtpDesde.Value.ToString("yyyy-MM-dd")
        ww15a.wFehHas = DtpHasta.Value.ToString("yyyy-MM-dd")
        ' The pending list of clClt15a takes only company and agency; the dates and the other
        ' filters are applied to the rows it brings.
        ww15a.SoloPendientes = ChkPendientes.Checked
        ww15a.LeeReg()
        If ChkPendientes.Checked Then
            Dim wSel As String = "C15Femi >= '" & ww15a.wFehDes & "' and C15Femi <= '" & ww15a.wFehHas & "'"
            If wClt > 0 Then wSel &= " and C15Cod = " & wClt
            If wTrn > 0 Then wSel &= " and C15Trn = " & wTrn
            Dim wVista As New DataView(ww15a.Dt15a, wSel, "", DataViewRowState.CurrentRows)
            ww15a.Dt15a = wVista.ToTable
        End If
        If ww15a.Dt15a.Columns.Contains("C12IdeR1") Then
            ww15a.Dt15a.Columns.Add("C15Pend", GetType(String))
            For Each wr As DataRow In ww15a.Dt15a.Rows
                wr("C15Pend") = IIf(IsDBNull(wr("C12IdeR1")), "Pdte.", "Act.")
            Next
            ww15a.Dt15a.AcceptChanges()
        End If
        DGClt15.AutoGenerateColumns = False
        DGClt15.DataSource = ww15a.Dt15a
        Dim wMon As Decimal = 0, wMonD As Decimal = 0
        If ww15a.Dt15a.Rows.Count > 0 Then
            wMon = ww15a.Dt15a.Compute("Sum(C15Mon)", "")
            wMonD = ww15a.Dt15a.Compute("Sum(C15MonD)", "")
        End If
        LblCanReg.Text = "Registros: " & ww15a.Dt15a.Rows.Count
        LblMonBs.Text = Format(wMon, "N2")
        LblMonUs.Text = Format(wMonD, "N2")
        ' Summary by payment kind for the same agency, customer and period.
        ww15r = New clClt15a
        ww15r.wFehDes = ww15a.wFehDes
        ww15r.wFehHas = ww15a.wFehHas
        ww15r.ResumenDeCobranza(wAge, wClt)
        DGResumen.AutoGenerateColumns = False
        DGResumen.DataSource = ww15r.Dt15a
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' "Elim." deletes the payment and, when it was already applied, its Clt12 row too (rules in
    ''' clClt15a.Eliminar_Actualizado). The list is read again afterwards.
    ''' </summary>
    Private Sub DGClt15_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGClt15.CellClick
        If e.ColumnIndex < 0 Or e.RowIndex < 0 Then Exit Sub
        If DGClt15.Columns(e.ColumnIndex).Name.Trim.ToUpper <> "BTNELI" Then Exit Sub
        Dim wIde As Integer = DGClt15.CurrentRow.Cells("C15IdeR").Value
        Dim wIde1 As Integer = DGClt15.CurrentRow.Cells("C15IdeR1").Value
        Dim wDocu As String = DGClt15.CurrentRow.Cells("C15Docu").Value.ToString
        If MessageBox.Show("¿Elimina el Cobro del Documento " & wDocu & "?", PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Dim wEli As New clClt15a
        wEli.Eliminar_Actualizado(wIde, wIde1)
        If wEli.HayError Then
            MessageBox.Show(wEli.TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf wEli.IOerror Then
            MessageBox.Show("No se pudo Eliminar el Cobro", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        Ejecuta_Buscar()
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Ejecuta_Buscar()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        If DGClt15.RowCount < 1 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DGClt15, "CC1506a")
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
