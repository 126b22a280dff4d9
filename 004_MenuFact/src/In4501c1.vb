Imports SaguFact

''' <summary>
''' Orders that set goods aside for special customers (Inv45a header, Inv45b lines): the goods
''' of the working agency are moved with an internal transaction to the customer's agency
''' (Ag2) and can be returned from it. The stock and document work is in ClInv45a.
''' </summary>
Public Class In4501c1
    ''' <summary>
    ''' Header of the order being worked on. It is replaced on each list search, lookup or creation,
    ''' so after Buscar_Ordenes it holds a filtered list in Dt45a and after Ubicar_Orden a single
    ''' order.
    ''' </summary>
    Dim ww45a As ClInv45a = Nothing
    ''' <summary>
    ''' Lines of the order shown in the lower grid. Buscar_Lineas creates it, and Agregar_Producto
    ''' and Eliminar_Linea use it without creating it, so an order must have been shown before they
    ''' run.
    ''' </summary>
    Dim ww45b As ClInv45b = Nothing
    Dim ww21 As clInv21 = Nothing
    Dim PrgTitulo As String = "In4501c1 - Separar Mercancia para Clientes Especiales "
    Dim HayError As Boolean = False
    Dim TxtError As String = ""
    ''' <summary>
    ''' Number of the current order. 0 means none, and Agregar_Producto refuses to add products
    ''' until an order is viewed or created.
    ''' </summary>
    Dim SavIde As Integer = 0

    ''' <summary>
    ''' Fills the transaction combo, takes the session division as the default product type, lists
    ''' the orders with the first status entry, and blocks until the form closes.
    ''' </summary>
    Public Sub Prg_In4501c1_a()
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim & ",  Agencia: " & FacDTMem.ww02a.I02Age & "-" & FacDTMem.ww02a.I02Nam.Trim
        ' The transaction list below reads ww05a.Dt05i, so the table is loaded on demand when it
        ' is missing.
        If FacDTMem.ww05a Is Nothing Then FacDTMem.CargarInv05()
        ComboTrn.Items.Clear()
        If FacDTMem.ww05a.Dt05i IsNot Nothing Then
            For Each wr As DataRow In FacDTMem.ww05a.Dt05i.Rows
                ' The process posts the counterpart (I05Trx) to the customer's agency.
                If wr("I05Trx") = 0 Then Continue For
                ' Each item is written as number-name. Nueva_Orden reads the number back as the
                ' part before the first hyphen.
                ComboTrn.Items.Add(wr("I05Trn").ToString & "-" & wr("I05Nom").ToString.Trim)
            Next
        End If
        ' With no eligible transaction the combo stays empty, and Nueva_Orden then refuses to
        ' create an order.
        If ComboTrn.Items.Count > 0 Then ComboTrn.SelectedIndex = 0
        If FacDTMem.wwD01 IsNot Nothing Then TxtDiv.Text = FacDTMem.wwD01.D01Nro
        TxtTip.Text = TxtDiv.Text
        ComboSt1.SelectedIndex = 0
        Buscar_Ordenes()
        Me.ShowDialog()
    End Sub

    Private Sub Mostrar_Error()
        ' The icon follows HayError, so the same routine shows both errors and success notices.
        ' TxtError is cleared, so a later call shows nothing unless a new message was set.
        If TxtError.Length > 0 Then MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, IIf(HayError, MessageBoxIcon.Error, MessageBoxIcon.Information))
        TxtError = ""
    End Sub

    ''' <summary>
    ''' A blank or all-space box gives 0, the value callers treat as "none". The boxes read here
    ''' accept only digits and backspace from the keyboard.
    ''' </summary>
    Private Function Numero(pTxt As TextBox) As Integer
        If pTxt.Text.Trim.Length = 0 Then Return 0
        Return CInt(pTxt.Text)
    End Function

    ''' <summary>
    ''' Orders of the working agency, by customer (0 = all) and status.
    ''' </summary>
    Private Sub Buscar_Ordenes()
        Me.Cursor = Cursors.WaitCursor
        ww45a = New ClInv45a
        ww45a.I45aAg1 = FacDTMem.ww02a.I02Age
        ww45a.I45aClt = Numero(TxtCltBus)
        ' Only the first character of the status item is the filter. For example, an item
        ' beginning with N gives "N", the status Nueva_Orden gives a new order.
        ww45a.I45aSt1 = ComboSt1.SelectedItem.ToString.Substring(0, 1)
        ww45a.Lee_Reg()
        DgInv45a.AutoGenerateColumns = False
        DgInv45a.DataSource = ww45a.Dt45a
        LblCanOrd.Text = "Ordenes: " & ww45a.Dt45a.Rows.Count
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Buscar_Lineas()
        LblOrden.Text = "Orden: " & SavIde
        ww45b = New ClInv45b
        ww45b.Lee_Orden(SavIde)
        DgInv45b.AutoGenerateColumns = False
        DgInv45b.DataSource = ww45b.Dt45b
        ' Totals are taken from the lines just read: SumCan1 is shown as ordered and SumCan2 as
        ' set aside.
        ww45b.Suma45b()
        LblCanLin.Text = "Items: " & ww45b.SumItem & ",  Pedido: " & ww45b.SumCan1 & ",  Separado: " & ww45b.SumCan2
    End Sub

    ''' <summary>
    ''' Loads the order pIde into ww45a (header) so the movements can be generated.
    ''' </summary>
    Private Function Ubicar_Orden(pIde As Integer) As Boolean
        ww45a = New ClInv45a
        ww45a.I45aIde = pIde
        ' With only I45aIde set, Lee_Reg loads that one order. Callers stop on a False return
        ' before changing anything.
        ww45a.Lee_Reg()
        If Not ww45a.Existe Then
            TxtError = "No existe la Orden: " & pIde
            HayError = True
            Mostrar_Error()
        End If
        Return ww45a.Existe
    End Function

    ''' <summary>
    ''' A new order for the customer, from the working agency to the customer's agency, with the
    ''' internal transaction that moves the goods. It becomes the current order for the products.
    ''' </summary>
    Private Sub Nueva_Orden()
        HayError = False
        ' Blank boxes give 0, which the checks below reject for the customer and the destination
        ' agency.
        Dim wClt As Integer = Numero(TxtClt)
        Dim wAg2 As Integer = Numero(TxtAg2)
        If wClt = 0 Then
            TxtError = "Debe colocar el Codigo del Cliente"
            HayError = True
            TxtClt.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        Dim ww01 As New clClt01
        ww01.C01Cod = wClt
        ww01.LeeReg()
        If Not ww01.Existe Then
            TxtError = "NO existe un CLIENTE con el codigo: " & wClt
            HayError = True
            TxtClt.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        LblCltNam.Text = ww01.C01NamL.Trim
        Dim w02 As New clInv02
        w02.DtCB = FacDTMem.ww02a.DtCB
        ' The name is looked up in the agency table held in memory (DtCB). A result of "*" is
        ' treated as not found.
        LblAg2.Text = w02.UbicarNombreAge(FacDTMem.ww01a.I01Cia, wAg2)
        If wAg2 = 0 Or LblAg2.Text = "*" Then
            TxtError = "La Agencia del Cliente Especial NO existe"
            HayError = True
            TxtAg2.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        ' Goods are moved from the working agency to Ag2, so the two agencies must differ.
        If wAg2 = FacDTMem.ww02a.I02Age Then
            TxtError = "Agencias de Origen y Destino NO pueden ser iguales"
            HayError = True
            TxtAg2.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        If ComboTrn.SelectedItem Is Nothing Then
            TxtError = "No hay Transacciones de Inventario para su Nivel"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        ww45a = New ClInv45a
        ' Ide 0 asks GrabaReg for a new order. The number it receives is read back from I45aIde
        ' after the write and becomes SavIde.
        ww45a.I45aIde = 0
        ww45a.I45aAg1 = FacDTMem.ww02a.I02Age
        ww45a.I45aClt = wClt
        ww45a.I45aOdc = TxtOdc.Text.Trim.ToUpper
        ww45a.I45aVen = Numero(TxtVen)
        ww45a.I45aDiv = Numero(TxtDiv)
        ' The order date is the working day held in ww00a, not the machine clock.
        ww45a.I45aFeh = FacDTMem.ww00a.I00Hoy
        ' The transaction number is the part before the first hyphen of the combo item; for
        ' example, "12-Traslado" gives 12.
        ww45a.I45aTrn = CInt(ComboTrn.SelectedItem.ToString.Split("-"c)(0))
        ww45a.I45aAg2 = wAg2
        ww45a.I45aMny = "B"
        ' A new order starts with no items and status N. Ubicar_Y_Modificar updates the header as
        ' lines are added or removed.
        ww45a.I45aItm = 0
        ww45a.I45aSt1 = "N"
        ww45a.GrabaReg()
        If ww45a.IOerror Then
            TxtError = "No se pudo Grabar la Orden"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        SavIde = ww45a.I45aIde
        ' The order search is set to this customer and to the last status entry, and both grids
        ' are reloaded so the new order and its empty lines appear.
        TxtCltBus.Text = wClt
        ComboSt1.SelectedIndex = ComboSt1.Items.Count - 1
        Buscar_Ordenes()
        Buscar_Lineas()
        TxtError = "Orden Numero: " & SavIde & " Creada. Agregue los Productos."
        Mostrar_Error()
        TxtFab.Focus()
    End Sub

    Private Sub Agregar_Producto()
        HayError = False
        If SavIde = 0 Then
            TxtError = "Seleccione una Orden (Ver) o cree una Nueva"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        ' The header is read again, so the line takes company, agency and customer from the stored
        ' order rather than from the form.
        If Not Ubicar_Orden(SavIde) Then Exit Sub
        Dim wFab As String = TxtFab.Text.Trim.ToUpper
        Dim wCan As Integer = Numero(TxtCan)
        If wFab = "" Then
            TxtError = " Debe colocar el Codigo de Fabrica del PRODUCTO"
            HayError = True
            TxtFab.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        If wCan < 1 Then
            TxtError = "La Cantidad NO puede ser Cero"
            HayError = True
            TxtCan.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        ww21 = New clInv21
        ww21.I21Cia = FacDTMem.ww01a.I01Cia
        ww21.I21Tip = Numero(TxtTip)
        ww21.I21Fab = wFab
        ' The product is read with the stock of the origin agency (Ag1) and the prices of list 1;
        ' I52PVP and I52USD feed the line amounts below.
        ww21.Lee_Prd_Exi_PVP(ww45a.I45aAg1, 1)
        If Not ww21.Existe Then
            TxtError = "El Producto Tipo: " & Numero(TxtTip) & ", Cod. Fabrica: " & wFab & " NO existe"
            HayError = True
            TxtFab.Focus()
            Mostrar_Error()
            Exit Sub
        End If
        ' The duplicate check runs on the lines already loaded in ww45b for this order, matched on
        ' type, code and supplier.
        ww45b.Ubicar_En_Dt_Prd(SavIde, ww21.I21Tip, ww21.I21Cod, ww21.I21Prv)
        If ww45b.Existe Then
            TxtError = "El Producto " & wFab & " ya esta en la Orden"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        ww45b.I45bIde = SavIde
        ww45b.I45bCia = ww45a.I45aCia
        ww45b.I45bAg1 = ww45a.I45aAg1
        ww45b.I45bClt = ww45a.I45aClt
        ww45b.I45bTip = ww21.I21Tip
        ww45b.I45bCod = ww21.I21Cod
        ww45b.I45bPrv = ww21.I21Prv
        ww45b.I45bFab = ww21.I21Fab.Trim
        ww45b.I45bCan1 = wCan
        ' Only the ordered quantity Can1 is set. Can2, shown as "Separado" in the totals, and the
        ' other counters start at 0.
        ww45b.I45bCan2 = 0
        ww45b.I45bCan3 = 0
        ww45b.I45bCan4 = 0
        ww45b.I45bPVPb = ww21.I52PVP
        ww45b.I45bPVPd = ww21.I52USD
        ' Net is price times quantity. For example, I52PVP 10.50 with 3 units gives I45bNETb
        ' 31.50, and I52USD 2.00 gives I45bNETd 6.00.
        ww45b.I45bNETb = ww21.I52PVP * wCan
        ww45b.I45bNETd = ww21.I52USD * wCan
        ww45b.I45bDcto = 0
        ww45b.GrabaReg()
        If ww45b.IOerror Then
            TxtError = "No se pudo Grabar el Producto"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        ' Header item count and status follow the lines.
        ww45a.Ubicar_Y_Modificar(SavIde)
        TxtFab.Text = ""
        TxtCan.Text = ""
        ' The status filter goes back to the first entry before the grids are reloaded.
        ComboSt1.SelectedIndex = 0
        Buscar_Lineas()
        Buscar_Ordenes()
        TxtFab.Focus()
    End Sub

    Private Sub Eliminar_Linea(pSeq As Integer)
        If Not Ubicar_Orden(SavIde) Then Exit Sub
        If MessageBox.Show("¿Elimina el Producto " & pSeq & " de la Orden " & SavIde & "?", PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' The lines are read again before Renumerar_Seq, so it works on the table without the
        ' deleted line. The header is then updated the same way as after an insert.
        ww45b.Elimina_Uno(SavIde, pSeq)
        ww45b.Lee_Orden(SavIde)
        ww45b.Renumerar_Seq()
        ww45a.Ubicar_Y_Modificar(SavIde)
        Buscar_Lineas()
        Buscar_Ordenes()
    End Sub

    ''' <summary>
    ''' Moves the pending quantities that have stock from the working agency to the customer's
    ''' agency (out movement, counter movement, cost, posting to Inv31) and repairs the order.
    ''' </summary>
    Private Sub Separar(pIde As Integer)
        HayError = False
        If Not Ubicar_Orden(pIde) Then Exit Sub
        ww45a.ww45b = New ClInv45b
        ' The lines are attached to the header's own ww45b, because the generation is a method of
        ' ww45a. Verificar_Existencia runs before the user is asked, so an order failing the stock
        ' check is never confirmed.
        ww45a.ww45b.Lee_Orden(pIde)
        ww45a.ww45b.Verificar_Existencia()
        If ww45a.ww45b.HayError Then
            TxtError = ww45a.ww45b.TxtError
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        If MessageBox.Show("¿Separa la Mercancia de la Orden " & pIde & " para " & ww45a.C01Nam & "?", PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' Generar_41_desde_45a_1 reports failure through ww45a.HayError and TxtError rather than
        ' through a return value.
        ww45a.Generar_41_desde_45a_1()
        Me.Cursor = Cursors.Default
        If ww45a.HayError Then
            TxtError = ww45a.TxtError
            HayError = True
        Else
            TxtError = "Mercancia Separada. Orden: " & pIde
        End If
        Mostrar_Error()
        ' The order becomes current, and both grids are reloaded whether the generation succeeded
        ' or failed.
        SavIde = pIde
        Buscar_Ordenes()
        Buscar_Lineas()
    End Sub

    ''' <summary>
    ''' Returns everything the customer's agency holds for the order to the working agency.
    ''' </summary>
    Private Sub Devolver(pIde As Integer)
        HayError = False
        If Not Ubicar_Orden(pIde) Then Exit Sub
        ww45a.ww45b = New ClInv45b
        ' The order's lines are read for the customer's agency Ag2. No rows means nothing is held
        ' there to return.
        ww45a.ww45b.Lee_Orden_Con_Aud(pIde, ww45a.I45aAg2, True)
        If ww45a.ww45b.Dt45b.Rows.Count < 1 Then
            TxtError = "La Orden " & pIde & " no tiene Mercancia Separada para Devolver"
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        If MessageBox.Show("¿Devuelve TODA la Mercancia Separada de la Orden " & pIde & "?", PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ' Devolver_Todo receives the lines just read and runs before Generar_Devolucion, which
        ' works from ww45a with these lines attached.
        ww45a.ww45b.Devolver_Todo(ww45a.ww45b.Dt45b)
        Me.Cursor = Cursors.WaitCursor
        ww45a.Generar_Devolucion()
        Me.Cursor = Cursors.Default
        If ww45a.HayError Then
            TxtError = ww45a.TxtError
            HayError = True
        Else
            TxtError = "Mercancia Devuelta. Orden: " & pIde
        End If
        Mostrar_Error()
        SavIde = pIde
        Buscar_Ordenes()
        Buscar_Lineas()
    End Sub

    Private Sub Eliminar_Orden(pIde As Integer)
        If Not Ubicar_Orden(pIde) Then Exit Sub
        If MessageBox.Show("Esta seguro que quiere ELIMINAR la Orden: " & pIde & " ?", PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        ww45a.Elimina_Orden()
        ' SavIde is cleared only when the deleted order is the current one, so products can no
        ' longer be added to it.
        If SavIde = pIde Then SavIde = 0
        Buscar_Ordenes()
        Buscar_Lineas()
    End Sub

    Private Sub DgInv45a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv45a.CellClick
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Dim wCol As String = DgInv45a.Columns(e.ColumnIndex).Name.Trim.ToUpper
        Dim wIde As Integer = DgInv45a.CurrentRow.Cells("I45aIde").Value
        ' Ver only makes the order current. Separar and Devolver also make it current when they
        ' reach their end, while Eliminar clears it if it was current.
        Select Case wCol
            Case "BTNVER"
                SavIde = wIde
                Buscar_Lineas()
            Case "BTNSEP"
                Separar(wIde)
            Case "BTNDEV"
                Devolver(wIde)
            Case "BTNELI"
                Eliminar_Orden(wIde)
        End Select
    End Sub

    Private Sub DgInv45b_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv45b.CellClick
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        If DgInv45b.Columns(e.ColumnIndex).Name.Trim.ToUpper <> "BTNELIB" Then Exit Sub
        ' The line's Seq identifies it within the current order SavIde, which Eliminar_Linea
        ' reloads first.
        Eliminar_Linea(DgInv45b.CurrentRow.Cells("I45bSeq").Value)
    End Sub

    Private Sub BtnPrd_Click(sender As Object, e As EventArgs) Handles BtnPrd.Click
        Dim mForma As New IN2206a
        ' The directory opens with the type and code typed so far and price list 1. The name " "
        ' is trimmed to empty there, so only the code can start a search before the form shows.
        mForma.FactIN2206a(Numero(TxtTip), TxtFab.Text, 1, " ")
        ' Nothing back means the directory closed without a row being chosen.
        If mForma.RetornoIn2206a Is Nothing Then Exit Sub
        TxtTip.Text = mForma.RetornoIn2206a.I21Tip
        TxtFab.Text = mForma.RetornoIn2206a.I21FAB
        TxtCan.Focus()
    End Sub

    Private Sub BtnClt_Click(sender As Object, e As EventArgs) Handles BtnClt.Click
        Dim Ent As New CC0106b
        Ent.FactCC0106b(" ")
        ' Nothing back means no customer was chosen, and the boxes are left as they were.
        If Ent.RetornoCC0106b Is Nothing Then Exit Sub
        TxtClt.Text = Ent.RetornoCC0106b.C01COD
        LblCltNam.Text = Ent.RetornoCC0106b.C01NAML.Trim
    End Sub

    Private Sub BtnNueva_Click(sender As Object, e As EventArgs) Handles BtnNueva.Click
        Nueva_Orden()
    End Sub

    Private Sub BtnAgregar_Click(sender As Object, e As EventArgs) Handles BtnAgregar.Click
        Agregar_Producto()
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Buscar_Ordenes()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only digits and backspace are accepted, so Numero receives digits or a blank from typing.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCltBus.KeyPress, TxtClt.KeyPress, TxtAg2.KeyPress, TxtVen.KeyPress, TxtDiv.KeyPress, TxtTip.KeyPress, TxtCan.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
