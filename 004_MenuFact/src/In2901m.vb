''' <summary>
''' Shows a product's cost history in three grids: the cost layers of the passed clInv29, plus
''' clInv32 and clInv34 records looked up by that product's company, type, code and supplier.
''' FactIN2901m checks the operator's level, keeps the product, fills the header labels and loads
''' all three grids, then shows the form modally. Clicking a cost cell in DG32 or DG34 fills
''' RetornoIn2901m with the product key and that row's two cost values, then closes the form, so the
''' caller can read the chosen cost after ShowDialog returns. If the user leaves any other way,
''' RetornoIn2901m stays as it was. The three load routines share wCanti as scratch space for the
''' quantity total.
''' </summary>
Public Class In2901m
    ''' <summary>
    ''' Set only by the DG32 and DG34 cell-click handlers.
    ''' </summary>
    Public RetornoIn2901m As RetornoIn2901m = Nothing
    Dim ww29 As clInv29 = Nothing
    Dim ww32 As clInv32 = Nothing
    Dim ww34 As clInv34 = Nothing
    Dim PrgTitulo As String = "HISTORICO DE COSTOS DE ESTE PRODUCTO. RESUMEN POR OPERACION"
    Dim HayError As Boolean = False
    Dim SinData As Boolean = True
    Dim TxtError As String
    Dim wCanti As Integer = 0
    Dim wResp As DialogResult = DialogResult.None
    ''' <summary>
    ''' Operators above level 2 get a message, and the method returns before ww29 is set, so the
    ''' dialog never opens for them.
    ''' </summary>
    Public Sub FactIN2901m(ByRef pww29 As clInv29)
        Me.Text = Me.Name + ",  Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        LblTit.Text = PrgTitulo & vbCrLf & SaguFact.FacDTMem.ww01a.I01Nom.Trim
        If SaguFact.SegSagu.Wp03a.P03aNIV > 2 Then
            TxtError = "Su nivel de Seguridad, no le permite acceso a este Modulo."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Only the reference is kept, so Lee_Reg_Capas later works on the caller's own object.
        ' This must come before Ubicar_Producto, which reads ww29.
        ww29 = pww29
        Ubicar_Producto()
        Me.ShowDialog()
    End Sub
    Private Sub Ubicar_Producto()
        LblTip.Text = ww29.I29Tip
        LblCod.Text = ww29.I29Cod
        LblPrv.Text = ww29.I29Prv      'Suplidor
        LblFab.Text = ww29.I21Fab.Trim
        LblNam.Text = ww29.I21Nam.Trim
        LblCosUniBs.Text = Format(ww29.I21Cos, "N2")
        LblCosUniUs.Text = Format(ww29.I21Cus, "N2")
        LblCosProBs.Text = Format(ww29.I21Cop, "N2")
        LblCosProUs.Text = Format(ww29.I21Copd, "N2")
        Lee_Inv_Todos()
    End Sub
    ''' <summary>
    ''' Also run by BtnBuscar to reload all three grids with the same product.
    ''' </summary>
    Private Sub Lee_Inv_Todos()
        Me.Cursor = Cursors.WaitCursor
        LeeInv29()
        LeeInv32()
        LeeInv34()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub LeeInv29()
        Me.Cursor = Cursors.WaitCursor
        ww29.Lee_Reg_Capas()
        DG29.AutoGenerateColumns = False
        DG29.DataSource = ww29.Dt29g
        wCanti = 0
        If ww29.Dt29g.Rows.Count > 0 Then
            ' Sum runs only when there are rows, because Sum over no rows gives DBNull and CInt
            ' cannot convert it. CInt rounds to the nearest even value, so a total of 2.5 shows as
            ' 2.
            wCanti = CInt(ww29.Dt29g.Compute("Sum(I29Ex2)", ""))
            LblReg29.Text = " Registros: " + ww29.Dt29g.Rows.Count.ToString + ",  Cantidad: " + wCanti.ToString
        Else
            LblReg29.Text = "No Hay Costos"
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub LeeInv32()
        Me.Cursor = Cursors.WaitCursor
        ' A new instance on each load, so a reload does not build on the previous object's table.
        ww32 = New clInv32
        ww32.I32Cia = ww29.I29Cia
        ww32.I32Tip = ww29.I29Tip
        ww32.I32Cod = ww29.I29Cod
        ww32.I32Prv = ww29.I29Prv
        ' The key fields are copied from ww29 just above, so this lookup depends on ww29 and not
        ' on Dt29g.
        ww32.Lee_Reg_Capas()
        DG32.AutoGenerateColumns = False
        DG32.DataSource = ww32.Dt32g
        wCanti = 0
        If ww32.Dt32g.Rows.Count > 0 Then
            wCanti = CInt(ww32.Dt32g.Compute("Sum(I32Can)", ""))
            LblReg32.Text = " Registros: " + ww32.Dt32g.Rows.Count.ToString + ",  Cantidad: " + wCanti.ToString
        Else
            LblReg32.Text = "No Hay Mov. Inv."
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub LeeInv34()
        Me.Cursor = Cursors.WaitCursor
        ww34 = New clInv34
        ww34.I34Cia = ww29.I29Cia
        ww34.I34Tip = ww29.I29Tip
        ww34.I34Cod = ww29.I29Cod
        ww34.I34Prv = ww29.I29Prv
        ww34.Lee_Reg_Capas()
        DG34.AutoGenerateColumns = False
        DG34.DataSource = ww34.Dt34g
        wCanti = 0
        If ww34.Dt34g.Rows.Count > 0 Then
            wCanti = CInt(ww34.Dt34g.Compute("Sum(I34Can)", ""))
            LblReg34.Text = " Registros: " + ww34.Dt34g.Rows.Count.ToString + ",  Cantidad: " + wCanti.ToString
        Else
            LblReg34.Text = "No Hay Venta"
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub DG29_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG29.CellClick
        Dim wMonto As Decimal = 0
        Dim wCampo As String
        Dim ncol As Integer = e.ColumnIndex
        ' A negative column index means the row header was clicked.
        If ncol < 0 Then Exit Sub
        wCampo = Me.DG29.Columns.Item(ncol).Name.Trim.ToUpper
        If DG29.RowCount > 0 Then
            If DG29.CurrentRow.Index >= 0 Then
                If wCampo = "BTNMOD" Then
                End If
            End If
        End If
    End Sub
    Private Sub DG32_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG32.CellClick
        Dim wMonto As Decimal = 0
        Dim wCampo As String
        Dim ncol As Integer = e.ColumnIndex
        ' Clicks on column 0 or on the header row are ignored.
        If ncol < 1 OrElse e.RowIndex < 0 Then Exit Sub
        wCampo = Me.DG32.Columns.Item(ncol).Name.Trim.ToUpper
        If DG32.RowCount < 1 Then Exit Sub
        If DG32.CurrentRow.Index >= 0 Then
            ' A click in either cost column returns both costs of the current row, not just the
            ' clicked cell.
            If wCampo = "I32COS" Or wCampo = "I32CUS" Then
                RetornoIn2901m = New RetornoIn2901m
                RetornoIn2901m.I29Cia = ww29.I29Cia
                RetornoIn2901m.I29Tip = ww29.I29Tip
                RetornoIn2901m.I29Cod = ww29.I29Cod
                RetornoIn2901m.I29Prv = ww29.I29Prv
                RetornoIn2901m.I29Cos = CDec(DG32.CurrentRow.Cells.Item("I32Cos").Value)
                RetornoIn2901m.I29Cus = CDec(DG32.CurrentRow.Cells.Item("I32Cus").Value)
                Me.Close()
            End If
        End If
    End Sub
    Private Sub DG34_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG34.CellClick
        Dim wMonto As Decimal = 0
        Dim wCampo As String
        Dim ncol As Integer = e.ColumnIndex
        If ncol < 1 OrElse e.RowIndex < 0 Then Exit Sub
        wCampo = Me.DG34.Columns.Item(ncol).Name.Trim.ToUpper
        If DG34.RowCount < 1 Then Exit Sub
        If DG34.CurrentRow.Index >= 0 Then
            If wCampo = "I34COS" Or wCampo = "I34COSD" Then
                RetornoIn2901m = New RetornoIn2901m
                RetornoIn2901m.I29Cia = ww29.I29Cia
                RetornoIn2901m.I29Tip = ww29.I29Tip
                RetornoIn2901m.I29Cod = ww29.I29Cod
                RetornoIn2901m.I29Prv = ww29.I29Prv
                RetornoIn2901m.I29Cos = CDec(DG34.CurrentRow.Cells.Item("I34Cos").Value)
                ' The I34CosD column supplies the I29Cus value.
                RetornoIn2901m.I29Cus = CDec(DG34.CurrentRow.Cells.Item("I34CosD").Value)
                Me.Close()
            End If
        End If
    End Sub
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Lee_Inv_Todos()
    End Sub
    ''' <summary>
    ''' Lets digits and backspace through, and marks every other key as handled so it is dropped.
    ''' </summary>
    Private Sub LblTip_KeyPress(sender As Object, e As KeyPressEventArgs)
        Dim Carac As Char = e.KeyChar
        If ((Carac >= "0"c AndAlso Carac <= "9"c)) Or (Carac = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub LblPrd_KeyPress(sender As Object, e As KeyPressEventArgs)
        Dim Carac As Char = e.KeyChar
        If ((Carac >= "0"c AndAlso Carac <= "9"c)) Or (Carac = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Clears the manufacturer and name labels on every key press, including rejected ones.
        If LblFab.Text.Length > 0 Then LblFab.Text = ""
        If LblNam.Text.Length > 0 Then LblNam.Text = ""
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    Private Sub BtnExistencia_Click(sender As Object, e As EventArgs) Handles BtnExistencia.Click
        ' Opens IN2206c for the same product type, code and supplier. This form stays open
        ' underneath.
        Dim wfrm As New IN2206c
        wfrm.FactIN2206c(ww29.I29Tip, ww29.I29Cod, ww29.I29Prv)
    End Sub
End Class
