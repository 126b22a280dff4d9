' Searches purchase cost layers and lets the operator open related maintenance screens from the
' results. FactIN2901 checks the operator's security level and opens the form modally. Each search
' runs Validar_Datos, which builds a new clInv29 filter from the text boxes in a fixed order, asks
' for confirmation when no criterion was given, and then lets LeeInv29 load Dt29g into the grid.
' Key handlers keep product code, factory code and description from being combined, and a click on
' a grid cell opens the screen that matches its column, hiding this form until that call returns.
Public Partial Class In2901
    Dim ww20 As clInv20 = Nothing
    ''' <summary>
    ''' Recreated on every search, so no filter value carries over from the previous one.
    ''' </summary>
    Dim ww29 As clInv29 = Nothing
    Dim PrgTitulo As String = "Costos por Capas (Compra de Productos)"
    ''' <summary>
    ''' HayError and TxtError are shared by Validar_Datos and its helpers: when a step sets the
    ''' flag, the rest of the chain is skipped and TxtError is shown at the end.
    ''' </summary>
    Dim HayError As Boolean = False
    Dim SinData As Boolean = True
    Dim TxtError As String
    Dim wResp As DialogResult = Windows.Forms.DialogResult.None

    Public Sub FactIN2901()
        Me.Text = Me.Name + ",  Operador: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguFact.SegSagu.Wp03a.P03aNIV)
        LblTit.Text = PrgTitulo + vbCrLf + SaguFact.FacDTMem.ww01a.I01Nom.Trim

        ' Pre-fills the type filter, so a search can start with a criterion already set.
        TxtTip.Text = SaguFact.FacDTMem.wwD01.D01Nro

        ' Controla Nivel de Seguridad
        If SaguFact.SegSagu.Wp03a.P03aNIV > 2 Then ' Si el nivel de seguridad NO es el maximo... Restringe Mantenimiento. (Nivel 0= Maximo)
            TxtError = "Su nivel de Seguridad, no le permite acceso a este Modulo."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Else
            Me.ShowDialog()
        End If
    End Sub
    Private Sub Validar_Datos()
        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()
        'Revisa la validez de los datos suministrados
        HayError = False
        ' Validation order matters: ValidaPrd runs before ValidaFab, so a product code wins. With
        ' product "15" and factory "AB", TxtFab is cleared and I21Fab stays empty. A factory code
        ' in turn clears TxtNam before ValidaNam reads it.
        ww29 = New clInv29

        If Not HayError Then ValidaTip()
        If Not HayError Then ValidaPrd()
        If Not HayError Then ValidaFab()
        If Not HayError Then ValidaNam()
        If Not HayError Then ValidaLin()

        ' Only these five filters count as criteria; the supplier number and the checkboxes do
        ' not. Every numeric filter is 0 here when its box was empty, non-numeric or zero.
        If ww29.I29Tip = 0 And ww29.I29Cod = 0 And ww29.I21Fab.Length = 0 And ww29.I21Nam.Length = 0 And ww29.I21Lin = 0 Then
            SinData = True
            TxtError = "Debe colocar Minimo un Criterio de Busqueda, " + vbCrLf +
                "de lo contrario le mostraria TODOS los DATOS del Archivo. " + vbCrLf +
                "1. Coloque el Codigo de Fabrica o Parte del Codigo de Fabrica. " + vbCrLf +
                "2. Coloque la Descripcion del Producto o Parte de ella. " + vbCrLf +
                "3. Coloque una Agencia Valida. " + vbCrLf +
                "Puede utilizar TODAS o alguna de estas opciones." + vbCrLf +
                "Quiere Continuar sin agregar nuevos filtros ?"
            wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            ' Answering No sets HayError and leaves early, so the closing error message is not
            ' shown a second time. Answering Yes goes on to read without filters.
            If wResp = Windows.Forms.DialogResult.No Then
                HayError = True
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        End If

        If Not HayError Then LeeInv29()

        Me.Cursor = Cursors.Default
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub ValidaTip()
        ' Divisiones / Tipos
        ww29.I29Tip = 0
        ' Any text that is not numeric, or a value of 0, leaves the type at 0, and the box is then
        ' cleared to show that no type filter applies.
        If IsNumeric(TxtTip.Text) Then ww29.I29Tip = CInt(TxtTip.Text)
        If ww29.I29Tip = 0 Then TxtTip.Text = ""
    End Sub
    Private Sub ValidaPrd()
        ' Valida Productos
        ww29.I29Cod = 0 : ww29.I29Prv = 0
        If IsNumeric(TxtPrd.Text) Then
            ww29.I29Cod = CInt(TxtPrd.Text)
            ' The supplier is read only together with a product code, and it is cleared whenever
            ' the product code is 0.
            If IsNumeric(TxtPrv.Text) Then ww29.I29Prv = CInt(TxtPrv.Text)
        End If
        If ww29.I29Cod = 0 Then
            TxtPrd.Text = "" : TxtPrv.Text = ""
        Else
            TxtFab.Text = ""
        End If
    End Sub
    Private Sub ValidaFab()
        ' Valida Codigo de Fabrica
        ww29.I21Fab = ""
        ' Trimming and upper-casing are written back to the box, so the user sees the exact text
        ' used in the search.
        If TxtFab.Text.Length > 0 Then TxtFab.Text = TxtFab.Text.Trim.ToUpper
        If TxtFab.Text.Length > 0 Then
            ww29.I21Fab = TxtFab.Text
            TxtNam.Text = ""
        End If
    End Sub
    Private Sub ValidaNam()
        ' Valida Descripcion
        ww29.I21Nam = ""
        If TxtNam.Text.Length > 0 Then TxtNam.Text = TxtNam.Text.Trim.ToUpper
        If TxtNam.Text.Length > 0 Then ww29.I21Nam = TxtNam.Text
    End Sub
    Private Sub ValidaLin()
        ' Líneas
        ww29.I21Lin = 0
        If IsNumeric(TxtLin.Text) Then ww29.I21Lin = CInt(TxtLin.Text)
        If ww29.I21Lin = 0 Then TxtLin.Text = ""
    End Sub
    Private Sub LeeInv29()
        Me.Cursor = Cursors.WaitCursor
        ' Reset on each read, so clearing the checkbox removes the stock filter.
        ww29.Con_Existencia = False
        If CBExi.Checked Then ww29.Con_Existencia = True
        If CBSin_Costo.Checked Then ww29.Sin_Costo = True
        ww29.Lee_Reg_29g()

        LblCanReg.Text = "Registros: " + CStr(ww29.Dt29g.Rows.Count)
        ' SinData is true only when the read returned no rows.
        If ww29.Dt29g.Rows.Count > 0 Then SinData = False Else SinData = True

        ' Only the columns defined at design time are shown, and DG29_CellClick depends on their
        ' names.
        DG29.AutoGenerateColumns = False
        DG29.DataSource = ww29.Dt29g
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Ver_Existencia(pTip As Integer, pCod As Integer, pPrv As Integer)
        ' The form is hidden while the existence screen runs and is shown again after the call
        ' returns; the two Modificar methods below follow the same pattern.
        Me.Visible = False
        Dim myexis As New IN2206c
        myexis.FactIN2206c(pTip, pCod, pPrv)
        Me.Visible = True
    End Sub
    Private Sub Modificar_Producto(pTip As Integer, pCod As Integer)
        Me.Visible = False
        ww20 = New clInv20
        ' Only the type and code are set before the object is handed to the product screen.
        ww20.I20Tip = pTip : ww20.I20Cod = pCod
        Dim myprod As New IN2001a
        myprod.FactIn2001a(ww20)
        Me.Visible = True
    End Sub
    Private Sub Modificar_PVP(pTip As Integer, pCod As Integer, pPrv As Integer)
        Me.Visible = False
        Dim mypvp As New In5201a
        mypvp.PrgIn5201a(1, pTip, pCod, pPrv)
        Me.Visible = True
    End Sub
    Private Sub Modificar_Costo(pTip As Integer, pCod As Integer, pPrv As Integer)
        Me.Visible = False
        Dim mycos As New IN2901a
        mycos.FactIN2901a(pTip, pCod, pPrv)
        Me.Visible = True
    End Sub
    Private Sub DG29_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG29.CellClick
        ' A click on a header cell has a row or column index of -1 and is ignored.
        If e.RowIndex < 0 Then : Exit Sub : End If
        If e.ColumnIndex < 0 Then : Exit Sub : End If

        Dim nY As Integer = e.ColumnIndex
        Dim nomColx As String = DG29.Columns(nY).Name.Trim.ToUpper

        If DG29.RowCount > 0 Then
            If DG29.CurrentRow.Index >= 0 Then
                ' The row's key is read from CurrentRow, which a cell click has already moved to
                ' the clicked row.
                Dim vTip As Integer = CInt(DG29.CurrentRow.Cells("I21TIP").Value)
                Dim vCod As Integer = CInt(DG29.CurrentRow.Cells("I21COD").Value)
                Dim vPrv As Integer = CInt(DG29.CurrentRow.Cells("I21PRV").Value)

                If nomColx = "I29COS" Or nomColx = "I29CUS" Then
                    Modificar_Costo(vTip, vCod, vPrv)
                ElseIf nomColx = "I29EX1" Then
                    Modificar_PVP(vTip, vCod, vPrv)
                ElseIf nomColx = "I29EX2" Then
                    Ver_Existencia(vTip, vCod, vPrv)
                ElseIf nomColx = "I21COD" Or nomColx = "I21FAB" Then
                    Modificar_Producto(vTip, vCod)
                ElseIf nomColx = "I21NAM" Then
                    ' Clicking a description makes it the new filter and clears the factory code.
                    ' The search does not run again until Buscar is pressed.
                    TxtNam.Text = DG29.CurrentRow.Cells("I21NAM").Value.ToString()
                    TxtFab.Text = ""
                    TxtNam.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Validar_Datos()
    End Sub
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTip.KeyPress, TxtPrv.KeyPress, TxtLin.KeyPress
        Dim caracter As Char = e.KeyChar
        ' Verificar si la tecla pulsada no es un digito
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TxtPrd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtPrd.KeyPress
        Dim caracter As Char = e.KeyChar
        ' Verificar si la tecla pulsada no es un digito
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' These boxes are cleared on every key press, even a rejected one, so typing a product
        ' code drops the factory, description and line filters and the stock checkbox.
        If TxtFab.Text.Length > 0 Then TxtFab.Text = ""
        If TxtNam.Text.Length > 0 Then TxtNam.Text = ""
        If TxtLin.Text.Length > 0 Then TxtLin.Text = ""
        CBExi.Checked = False
    End Sub
    Private Sub TxtFab_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtFab.KeyPress
        ' Typing a factory code drops the product, supplier and description filters, matching the
        ' priority that Validar_Datos applies.
        If TxtPrd.Text.Length > 0 Then TxtPrd.Text = ""
        If TxtPrv.Text.Length > 0 Then TxtPrv.Text = ""
        If TxtNam.Text.Length > 0 Then TxtNam.Text = ""
    End Sub
    Private Sub TxtNam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNam.KeyPress
        If TxtPrd.Text.Length > 0 Then TxtPrd.Text = ""
        If TxtPrv.Text.Length > 0 Then TxtPrv.Text = ""
        If TxtFab.Text.Length > 0 Then TxtFab.Text = ""
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
