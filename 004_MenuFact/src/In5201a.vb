Imports SaguFact

''' <summary>
''' Price of one product in one price list (Inv52Lpr): view, add, change or delete. The list
''' name, type, line and sub-line are read with the product.
''' </summary>
Public Class In5201a
    ''' <summary>
    ''' Price record for the product and list, filled by Lee_PVP_21 and written back or deleted by
    ''' the buttons.
    ''' </summary>
    Dim ww52 As ClInv52l = Nothing
    Dim PrgTitulo As String = "In5201a - Precio de Venta del Producto "
    Dim HayError As Boolean = False
    Dim TxtError As String = ""

    ''' <summary>
    ''' Entry point: price list, type, code and supplier of the product. Blocks until the form
    ''' closes. A list below 1 is list 1.
    ''' </summary>
    Public Sub PrgIn5201a(pLpr As Integer, pTip As Integer, pCod As Integer, pPrv As Integer)
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        ' Example: 0 or -3 opens list 1.
        If pLpr < 1 Then pLpr = 1
        ww52 = New ClInv52l
        ' Set before Lee_PVP_21 so that the names for Mostrar_Datos' labels come back in the same
        ' read.
        ww52.Con_51Na = True
        ww52.Con_Tipo = True
        ww52.Con_Line = True
        ww52.Con_SubL = True
        ww52.I21Cia = FacDTMem.ww01a.I01Cia
        ww52.I21Tip = pTip
        ww52.I21Cod = pCod
        ww52.I21Prv = pPrv
        ww52.I52Nro = pLpr
        ww52.Lee_PVP_21()
        ' No row means the product was not found, and the form closes without being shown; a row
        ' with Existe False is a product without a price in this list.
        If ww52.Dt52.Rows.Count < 1 Then
            TxtError = "El Producto Tipo: " & pTip & ", Codigo: " & pCod & ", Prv.: " & pPrv & " NO existe"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If
        Mostrar_Datos()
        Me.ShowDialog()
    End Sub

    Private Sub Mostrar_Datos()
        TxtI52Nro.Text = ww52.I52Nro
        LblI51Nam.Text = ww52.I51Nam.Trim
        TxtI21Tip.Text = ww52.I21Tip
        LblI10Nam.Text = ww52.I10Nam.Trim
        TxtI21Cod.Text = ww52.I21Cod
        TxtI21Prv.Text = ww52.I21Prv
        TxtI21Fab.Text = ww52.I21Fab.Trim
        LblI20Nam.Text = ww52.I20Nam.Trim
        LblI11Nam.Text = ww52.I20Lin & " " & ww52.I11Nam.Trim
        LblI12Nam.Text = ww52.I20Sln & " " & ww52.I12Nam.Trim
        TxtI52Usd.Text = Format(ww52.I52USD, "0.00")
        TxtI52Tasa.Text = Format(ww52.I52Tasa, "0.0000")
        TxtI52Pvp.Text = Format(ww52.I52PVP, "0.00")
        TxtI52Dcp.Text = Format(ww52.I52Dcp, "0.00")
        ' The tax kind combo holds 1 exento, 2 excluido, 3 regular.
        ComboI52Imt.SelectedIndex = 2
        ' Any I52Imt outside 1 to 3 keeps index 2, the regular kind.
        If ww52.I52Imt >= 1 And ww52.I52Imt <= 3 Then ComboI52Imt.SelectedIndex = ww52.I52Imt - 1
        ' Existe decides whether saving updates or inserts, and whether Eliminar is offered.
        If ww52.Existe Then
            LblEstado.Text = "Modificado: " & ww52.I52FehC & " " & ww52.I52Hora & " " & ww52.I52ClaN.Trim
            BtnEliminar.Enabled = True
        Else
            LblEstado.Text = "Precio NUEVO en esta Lista"
            BtnEliminar.Enabled = False
        End If
    End Sub

    Private Function Valor(pTxt As TextBox, pNombre As String) As Decimal
        Dim wVal As Decimal = 0
        ' A blank field is written back as "0" and counts as zero.
        If pTxt.Text.Trim.Length = 0 Then pTxt.Text = "0"
        ' TryParse follows the current culture's number format; on failure it returns 0, sets the
        ' error and focuses the field.
        If Not Decimal.TryParse(pTxt.Text.Trim, wVal) Then
            TxtError = "El " & pNombre & " debe ser Numerico"
            HayError = True
            pTxt.Focus()
        End If
        Return wVal
    End Function

    Private Sub Valida_Todo()
        ' Each field is parsed only while the ones before it are valid, so the first bad field
        ' gets the message and the focus.
        HayError = False
        ww52.I52USD = Valor(TxtI52Usd, "Precio en US$")
        If Not HayError Then ww52.I52Tasa = Valor(TxtI52Tasa, "Tasa de Cambio")
        If Not HayError Then ww52.I52PVP = Valor(TxtI52Pvp, "Precio en Bs.")
        If Not HayError Then ww52.I52Dcp = Valor(TxtI52Dcp, "Margen")
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' With a price in US$ and a rate the price in Bs. follows from them.
        If ww52.I52USD > 0 And ww52.I52Tasa > 0 Then
            ww52.I52PVP = Math.Round(ww52.I52USD * ww52.I52Tasa, 2)
            TxtI52Pvp.Text = Format(ww52.I52PVP, "0.00")
        End If
        ' At least one price must be positive; a US$ price with no rate passes with a Bs. price of
        ' 0.
        If ww52.I52PVP <= 0 And ww52.I52USD <= 0 Then
            TxtError = "Debe colocar el Precio de Venta en Bs. o en US$"
            HayError = True
            TxtI52Usd.Focus()
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Turns the combo index 0 to 2 back into the codes 1 to 3.
        ww52.I52Imt = ComboI52Imt.SelectedIndex + 1
    End Sub

    Private Sub BtnGrabar_Click(sender As Object, e As EventArgs) Handles BtnGrabar.Click
        Valida_Todo()
        If HayError Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' Existe as read by Lee_PVP_21 picks between updating and inserting.
        If ww52.Existe Then
            ww52.Modifica_Reg52_Todo()
        Else
            ww52.Graba_Reg52()
        End If
        Me.Cursor = Cursors.Default
        If ww52.IOerror Then
            TxtError = "No se pudo Grabar el Precio"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Marks the record as stored before the form closes.
        ww52.Existe = True
        MessageBox.Show("Precio Grabado Correctamente", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        If Not ww52.Existe Then Exit Sub
        If MessageBox.Show("¿Elimina el Precio de esta Lista?", PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ww52.Elimina_Reg52()
        If ww52.IOerror Then
            MessageBox.Show("No se pudo Eliminar el Precio", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ' Runs the checks and the Bs. calculation without saving.
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
