Imports SaguFact

''' <summary>
''' Summary of the collections applied (Clt12) in a period by payment kind: cash, cheque, debit
''' and credit card, deposit and adjustments, in Bs. and US$, for one agency and one customer (0 =
''' all).
''' </summary>
Public Class CC1208a
    Dim ww12a As ClClt12 = Nothing
    Dim PrgTitulo As String = "CC1208a: Resumen de Cobranza "
    Dim wAge As Integer = 0
    Dim wClt As Integer = 0
    Dim TxtError As String = ""

    ''' <summary>
    ''' Entry point: agency, customer and the period as 'yyyy-MM-dd' texts. Blocks until the form
    ''' closes.
    ''' </summary>
    Public Sub PrgCc1208a_Ver(pAge As Integer, pClt As Integer, pDes As String, pHas As String)
        Text = Text & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        LblTit.Text = "Resumen de Cobranza por Forma de Pago" & vbCrLf & FacDTMem.ww01a.I01Nom.Trim
        TxtAge.Text = IIf(pAge > 0, pAge, "")
        TxtClt.Text = IIf(pClt > 0, pClt, "")
        DtpDesde.Value = Date.ParseExact(pDes.Substring(0, 10), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        DtpHasta.Value = Date.ParseExact(pHas.Substring(0, 10), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        Buscar()
        Me.ShowDialog()
    End Sub

    Private Sub Buscar()
        wAge = 0
        If IsNumeric(TxtAge.Text) Then wAge = CInt(TxtAge.Text)
        wClt = 0
        If IsNumeric(TxtClt.Text) Then wClt = CInt(TxtClt.Text)
        If DtpDesde.Value.Date > DtpHasta.Value.Date Then
            TxtError = "La Fecha Desde no puede ser mayor que la Fecha Hasta"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        LblCltNam.Text = " "
        If wClt > 0 Then
            Dim ww01 As New clClt01
            ww01.C01Cod = wClt
            ww01.LeeReg()
            If ww01.Existe Then LblCltNam.Text = ww01.C01NamL.Trim
        End If
        ww12a = New ClClt12
        ww12a.wFehDes = DtpDesde.Value.ToString("yyyy-MM-dd")
        ww12a.wFehHas = DtpHasta.Value.ToString("yyyy-MM-dd")
        ww12a.ResumenDeCobranza(wAge, wClt)
        DGClt12.AutoGenerateColumns = False
        DGClt12.DataSource = ww12a.Dt12a
        Dim wMonBs As Decimal = 0, wMonUs As Decimal = 0, wAjuBs As Decimal = 0, wAjuUs As Decimal = 0
        If ww12a.Dt12a.Rows.Count > 0 Then
            wMonBs = ww12a.Dt12a.Compute("Sum(C12MonBs)", "")
            wMonUs = ww12a.Dt12a.Compute("Sum(C12MonUs)", "")
            wAjuBs = ww12a.Dt12a.Compute("Sum(C12AjuBs)", "")
            wAjuUs = ww12a.Dt12a.Compute("Sum(C12AjuUs)", "")
        End If
        LblMonBs.Text = Format(wMonBs, "N2")
        LblMonUs.Text = Format(wMonUs, "N2")
        LblAjuBs.Text = Format(wAjuBs, "N2")
        LblAjuUs.Text = Format(wAjuUs, "N2")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Buscar()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAge.KeyPress, TxtClt.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
