Imports SaguFact

''' <summary>
''' Monthly movements of one product (Inv28Exm): stock, purchases, transfers, sales and returns
''' per month end, for one agency or, with agency 0, added up over every agency.
''' </summary>
Public Class In2806a
    Dim ww28 As ClInv28 = Nothing
    Dim PrgTitulo As String = "In2806a: Acumulados Mensuales del Producto "
    Dim SavCia As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCod As Integer = 0
    Dim SavPrv As Integer = 0
    Dim SavAge As Integer = 0
    Dim TxtError As String = ""

    ''' <summary>
    ''' Entry point. Shows the history of the product (cia, type, code, supplier) for agency pAge
    ''' (0 = all agencies) and blocks until the form closes.
    ''' </summary>
    Public Sub FactIn2806a_Prd(pCia As Integer, pTip As Integer, pCod As Integer, pPrv As Integer, pAge As Integer)
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        SavCia = pCia
        If SavCia = 0 Then SavCia = FacDTMem.ww01a.I01Cia
        SavTip = pTip
        SavCod = pCod
        SavPrv = pPrv
        SavAge = pAge
        TxtCia.Text = SavCia
        TxtTip.Text = SavTip
        TxtCod.Text = SavCod
        TxtPrv.Text = SavPrv
        TxtAge.Text = ""
        If SavAge > 0 Then TxtAge.Text = SavAge
        Buscar()
        Me.ShowDialog()
    End Sub

    Private Sub Buscar()
        Me.Cursor = Cursors.WaitCursor
        SavAge = 0
        If IsNumeric(TxtAge.Text) Then SavAge = CInt(TxtAge.Text)
        ww28 = New ClInv28
        ww28.I28Age = SavAge
        ww28.I28Tip = SavTip
        ww28.I28Cod = SavCod
        ww28.I28Prv = SavPrv
        ' With an agency each month end is one row; without one the rows of every agency are
        ' added up per month.
        If SavAge > 0 Then
            ww28.LeeReg28_ConAge()
        Else
            ww28.LeeReg28_SinAge()
        End If
        DgInv28.AutoGenerateColumns = False
        DgInv28.DataSource = ww28.Dt28
        I28Age.Visible = SavAge > 0
        LblI21Fab.Text = " "
        LblI21Nam.Text = " "
        Dim wCanNet As Decimal = 0, wVtaNet As Decimal = 0, wVtaNetD As Decimal = 0
        If ww28.Existe Then
            LblI21Fab.Text = ww28.I21Fab.Trim
            LblI21Nam.Text = ww28.I21Nam.Trim
            wCanNet = ww28.Dt28.Compute("Sum(I28CanNet)", "")
            wVtaNet = ww28.Dt28.Compute("Sum(I28VtaNet)", "")
            wVtaNetD = ww28.Dt28.Compute("Sum(I28VtaNetD)", "")
        End If
        LblCanReg.Text = "Meses: " & ww28.Dt28.Rows.Count
        LblCanNet.Text = Format(wCanNet, "N0")
        LblVtaNet.Text = Format(wVtaNet, "N2")
        LblVtaNetD.Text = Format(wVtaNetD, "N2")
        Me.Cursor = Cursors.Default
        If Not ww28.Existe Then
            TxtError = "El Producto no tiene Movimientos Acumulados"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Buscar()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub TxtAge_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAge.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
