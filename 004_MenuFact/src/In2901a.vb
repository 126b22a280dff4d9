''' <summary>
''' Shows the cost layers of one product for the current company, read through a clInv29 instance,
''' and lets the operator add, change, delete or consolidate them. FactIN2901a stores the product
''' keys, loads the grid through Validar_Datos and LeeInv29, then opens the form modally. Every
''' later action ends by calling Validar_Datos again to reload. Grid clicks copy the chosen row's
''' agency, document number, costs and stock into the Sel fields, which the delete and cost-change
''' paths then use as filters. Errors pass through the shared HayError flag and TxtError text, which
''' Mostrar_Error paints on a label and then clears.
''' </summary>
Public Class IN2901a
    ''' <summary>
    ''' ww29 holds the product keys for the grid load and is reused to build the update and delete
    ''' statements; wx29 is a separate instance used only by consolidation.
    ''' </summary>
    Dim ww29 As clInv29 = Nothing
    Dim wx29 As clInv29 = Nothing
    Dim PrgTitulo As String = "Historico de Costos de este Productos "
    Dim HayError As Boolean = False
    Dim SinData As Boolean = True
    Dim TxtError As String = ""
    Dim wResp As DialogResult = Windows.Forms.DialogResult.None
    ''' <summary>
    ''' Read once when the form is created, then written into both date fields when a layer's costs
    ''' are changed.
    ''' </summary>
    Dim wHoy As String = SaguFact.FacDTMem.ww00a.I00Hoy
    ''' <summary>
    ''' Sel fields hold the grid row last picked with a button; SelExi2 is filled only on the delete
    ''' path.
    ''' </summary>
    Dim SelNAut As Integer = 0
    Dim SelAgen As Integer = 0
    Dim SelCosb As Decimal = 0
    Dim SelCosD As Decimal = 0
    Dim SelExi2 As Integer = 0
    ''' <summary>
    ''' Sum of I29Ex2 over the loaded rows; consolidation compares it before and after.
    ''' </summary>
    Dim ExisTot As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCod As Integer = 0
    Dim SavPrv As Integer = 0
    ''' <summary>
    ''' Filled by Valida_Costo from the edit boxes.
    ''' </summary>
    Dim NewCosb As Decimal = 0
    Dim NewCosD As Decimal = 0

    ''' <summary>
    ''' Parameters are untyped and are converted when stored in the Integer fields; ShowDialog
    ''' blocks, so this returns only after the form closes.
    ''' </summary>
    Public Sub FactIN2901a(pTip, pCod, pPrv)
        Me.Text = Name & ",  Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        LblTit.Text = PrgTitulo + vbCrLf + SaguFact.FacDTMem.ww01a.I01Nom.Trim
        ' Operators above level 2 get a message and the form closes before any data is read.
        If SaguFact.SegSagu.Wp03a.P03aNIV > 2 Then
            TxtError = "Su nivel de Seguridad, no le permite acceso a este Modulo."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub
        End If
        SavTip = pTip
        SavCod = pCod
        SavPrv = pPrv
        ' Must follow the three assignments, because Validar_Datos copies the Sav fields into a
        ' new ww29.
        Validar_Datos()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds a new ww29 on each call, so earlier filters and the previous table are dropped; the
    ''' company comes from the session's ww01a.
    ''' </summary>
    Private Sub Validar_Datos()
        Refresh()
        HayError = False
        ww29 = New clInv29
        ww29.I29Cia = SaguFact.FacDTMem.ww01a.I01Cia
        ww29.I29Tip = SavTip
        ww29.I29Cod = SavCod
        ww29.I29Prv = SavPrv
        ' Valida_Age never sets HayError, so the read always follows once the flag has been reset
        ' above.
        If Not HayError Then Valida_Age()
        If Not HayError Then LeeInv29()
    End Sub

    ''' <summary>
    ''' Checks the three boxes, writes one new layer and then clears the panel and reloads; on any
    ''' error the typed values stay for correction and the caller shows TxtError.
    ''' </summary>
    Private Sub Crea_Nuevo_Costo()
        TxtError = ""
        HayError = False
        ' Or evaluates all three tests; any empty box rejects the layer.
        If TxtAgeNew.Text.Length < 1 Or TxtCosBsNew.Text.Length < 1 Or TxtCosUsNew.Text.Length < 1 Then
            TxtError = "Faltan Datos para Incorporar una nueva Capa"
            HayError = True
            Exit Sub
        End If
        Dim XX29 As clInv29 = New clInv29
        XX29.I29Cia = ww29.I29Cia
        XX29.I29Tip = ww29.I29Tip
        XX29.I29Cod = ww29.I29Cod
        XX29.I29Prv = ww29.I29Prv
        ' The agency text is assigned and then compared with 0; the box accepts only digits, so
        ' "05" becomes 5 and "00" is refused.
        XX29.I29Age = TxtAgeNew.Text
        If XX29.I29Age = 0 Then
            TxtError = "La Agencia NO Puede ser Ceros"
            HayError = True
            Exit Sub
        End If
        ' The same fixed values for I29Trn, I29Que and I29Aut are written on every layer added
        ' here.
        XX29.I29Trn = 888
        XX29.I29Que = 8
        XX29.I29Aut = 8888888
        Try
            ' CDec follows the current culture; if either conversion fails nothing is saved.
            XX29.I29Cos = CDec(TxtCosBsNew.Text)
            XX29.I29Cus = CDec(TxtCosUsNew.Text)
        Catch ex As Exception
            TxtError = "Monto Errado. Tiene un Caracter NO Numerico. "
            HayError = True
            Exit Sub
        End Try
        XX29.Graba_Reg29()
        ' Validar_Datos does not touch TxtError, so this message survives until BtnNewCos_Click
        ' shows it.
        TxtError = "Registro Incorporado Ok"
        Limpia_Nueva_Capa()
        Validar_Datos()
    End Sub

    Private Sub Limpia_Nueva_Capa()
        TxtAgeNew.Text = ""
        TxtCosBsNew.Text = ""
        TxtCosUsNew.Text = ""
        ' The panel stays disabled until BtnEnter or BtnResumen enables it again.
        PanelNew.Enabled = False
    End Sub

    ''' <summary>
    ''' Empty text leaves the agency at 0, and a typed 0 also clears the box so it shows empty.
    ''' </summary>
    Private Sub Valida_Age()
        ww29.I29Age = 0
        If TxtAge.Text.Length > 0 Then ww29.I29Age = TxtAge.Text
        If ww29.I29Age = 0 Then TxtAge.Text = ""
    End Sub

    Private Sub LeeInv29()
        ' Closing the change panel first keeps a row chosen before the reload from being edited
        ' against stale values.
        Cerrar_Mod_Costo()
        Cursor = Cursors.WaitCursor
        ww29.Con_Existencia = False
        If CBExistencia.Checked Then ww29.Con_Existencia = True
        ww29.Lee_Reg_29b()
        LblCanRegis.Text = "Registros: " + ww29.Dt29c.Rows.Count.ToString
        ExisTot = 0
        If ww29.Dt29c.Rows.Count > 0 Then
            SinData = False
            DG29.Enabled = True
            Btn_Consolidar.Visible = True
            ExisTot = 0
            ' Run only when rows exist, because DataTable.Compute with Sum over no rows returns
            ' DBNull, which cannot convert to Integer.
            ExisTot = ww29.Dt29c.Compute("Sum(I29Ex2)", "")
        Else
            SinData = True
            DG29.Enabled = False
            Btn_Consolidar.Visible = False
        End If
        LblPrd.Text = "Codigo: " + ww29.I29Tip.ToString + " - " + ww29.I29Cod.ToString + " - " + ww29.I29Prv.ToString
        LblFab.Text = "Fabrica: " + ww29.I21Fab.Trim
        LblNam.Text = "Decripcion: " + ww29.I21Nam.Trim
        LblExiTot.Text = "Existencia Total: " + ExisTot.ToString
        ' Only the columns defined on the form are shown; DG29_CellClick finds cells by those
        ' column names.
        DG29.AutoGenerateColumns = False
        DG29.DataSource = ww29.Dt29c
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Old costs go into the labels and the editable boxes; Valida_Costo later compares the boxes
    ''' with the Sel values.
    ''' </summary>
    Private Sub Abrir_Mod_Costo()
        PanelChg.Enabled = True
        LblAgeNr.Text = SelAgen
        LblCosBs.Text = SelCosb
        LblCosUs.Text = SelCosD
        TxtCosBs.Text = SelCosb
        TxtCosUs.Text = SelCosD
    End Sub

    Private Sub Cerrar_Mod_Costo()
        PanelChg.Enabled = False
        LblAgeNr.Text = ""
        LblCosBs.Text = ""
        LblCosUs.Text = ""
        TxtCosBs.Text = ""
        TxtCosUs.Text = ""
    End Sub

    ''' <summary>
    ''' Validates the Bs box, then the US box, stopping at the first error, then refuses an
    ''' unchanged pair: old 10.5/2 and new 10.5/2 fails, new 10.5/2.1 passes.
    ''' </summary>
    Private Sub Valida_Costo()
        HayError = False
        TxtError = ""
        If Not HayError Then Valida_Costo_c(TxtCosBs.Text, NewCosb)
        If Not HayError Then Valida_Costo_c(TxtCosUs.Text, NewCosD)
        If Not HayError Then
            If SelCosb = NewCosb And SelCosD = NewCosD Then
                TxtError = "Ud. No ha hecho ningun cambio, respecto a costos anteriores "
                HayError = True
            End If
        End If
    End Sub

    Private Sub Valida_Costo_c(ByRef pMonX As String, ByRef pMonT As Decimal)
        pMonT = 0
        If pMonX.Length > 0 Then
            Try
                pMonT = CDec(pMonX)
            Catch ex As Exception
                TxtError = "Monto Errado. Tiene un Caracter NO Numerico. "
                HayError = True
                Exit Sub
            End Try
        End If
        ' Empty text leaves pMonT at 0 and so gets the greater-than-zero message; zero is tested
        ' before negative.
        If pMonT = 0 Then
            TxtError = "Debe colocar un Costo Mayor a CERO."
            HayError = True
        Else
            If pMonT < 0 Then
                TxtError = "El Costo NO pUede ser Negativo"
                HayError = True
            Else
                pMonX = CStr(pMonT)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears TxtError after showing it, so each message appears once; an empty message resets the
    ''' background to the title's color.
    ''' </summary>
    Private Sub Mostrar_Error()
        LblMsg.Text = TxtError
        If TxtError.Length > 0 Then
            LblMsg.BackColor = Color.Pink
        Else
            LblMsg.BackColor = LblTit.BackColor
        End If
        TxtError = ""
    End Sub

    ''' <summary>
    ''' Applies the new cost pair to the layer table, then to internal movement rows and sales rows,
    ''' then calls Cal_Costo_Pro. Rows match on company, type, code, Prv and the exact old cost
    ''' pair, not on agency or document, so every row with that pair changes.
    ''' </summary>
    Private Sub Modificar_Costo()
        Cursor = Cursors.WaitCursor
        TxtError = "Modificando Registro de Capas"
        Mostrar_Error()
        ww29.strValores = "I29Cos = " + NewCosb.ToString + "; I29Cus = " + NewCosD.ToString + "; I29Que = 8; I29FULM = '" + wHoy + "'; I29FVCM = '" + wHoy + "' "
        ww29.strValores = Separadores(ww29.strValores)
        ww29.strTabla = "Update " + ww29.tInv29c + "SET " + ww29.strValores
        ww29.strTabla += "Where I29Cia = " + ww29.I29Cia.ToString
        ww29.strTabla += " And I29Tip = " + ww29.I29Tip.ToString
        ww29.strTabla += " And I29Cod = " + ww29.I29Cod.ToString
        ww29.strTabla += " And I29Prv = " + ww29.I29Prv.ToString
        ' Old costs use the invariant culture so the filter literals always carry a point as
        ' decimal sign.
        ww29.strTabla += " And I29Cos = " + SelCosb.ToString(System.Globalization.CultureInfo.InvariantCulture)
        ww29.strTabla += " And I29Cus = " + SelCosD.ToString(System.Globalization.CultureInfo.InvariantCulture) + " "
        ' The full statement is now in strTabla; the other two fields are emptied before Modifica.
        ww29.strValores = ""
        ww29.strFiltro = ""
        ww29.Modifica()

        TxtError = "Modificando Registros de Movimiento Interno"
        Mostrar_Error()
        ' Cot columns are recomputed in SQL as quantity times new cost, e.g. I32Can 4 at 12.5
        ' gives 50.
        ww29.strValores = "I32Cos = " + NewCosb.ToString + "; I32Cus = " + NewCosD.ToString + "; I32Cot = (I32Can * " + NewCosb.ToString + "); I32CotD = (I32Can * " + NewCosD.ToString + ") "
        ' Semicolons separate the items so they survive the first replace: "I32Cos = 12,5; ..."
        ' becomes "I32Cos = 12.5; ..." and then "I32Cos = 12.5, ...".
        ww29.strValores = Replace(ww29.strValores, ",", ".")
        ww29.strValores = Replace(ww29.strValores, ";", ",")
        ww29.strTabla = "Update " + ww29.tInv32m + "SET " + ww29.strValores
        ww29.strTabla += "Where I32Cia = " + ww29.I29Cia.ToString
        ww29.strTabla += " And I32Tip = " + ww29.I29Tip.ToString
        ww29.strTabla += " And I32Cod = " + ww29.I29Cod.ToString
        ww29.strTabla += " And I32Prv = " + ww29.I29Prv.ToString
        ww29.strTabla += " And I32Cos = " + SelCosb.ToString(System.Globalization.CultureInfo.InvariantCulture)
        ww29.strTabla += " And I32Cus = " + SelCosD.ToString(System.Globalization.CultureInfo.InvariantCulture) + " "
        ww29.strValores = ""
        ww29.strFiltro = ""
        ww29.Modifica()

        TxtError = "Modificando Registros de VENTA"
        Mostrar_Error()
        ww29.strValores = "I34Cos = " + NewCosb.ToString + "; I34CosD = " + NewCosD.ToString + "; I34Cot = (I34Can * " + NewCosb.ToString + "); I34CotD = (I34Can * " + NewCosD.ToString + ") "
        ww29.strValores = Replace(ww29.strValores, ",", ".")
        ww29.strValores = Replace(ww29.strValores, ";", ",")
        ww29.strTabla = "Update " + ww29.tInv34m + "SET " + ww29.strValores
        ww29.strTabla += "Where I34Cia = " + ww29.I29Cia.ToString
        ww29.strTabla += " And I34Tip = " + ww29.I29Tip.ToString
        ww29.strTabla += " And I34Cod = " + ww29.I29Cod.ToString
        ww29.strTabla += " And I34Prv = " + ww29.I29Prv.ToString
        ww29.strTabla += " And I34Cos = " + SelCosb.ToString(System.Globalization.CultureInfo.InvariantCulture)
        ww29.strTabla += " And I34CosD = " + SelCosD.ToString(System.Globalization.CultureInfo.InvariantCulture) + " "
        ww29.strValores = ""
        ww29.strFiltro = ""
        ww29.Modifica()

        ' The product cost is recalculated only after all three updates, and its TxtError becomes
        ' the final message.
        ww29.Cal_Costo_Pro(ww29.I29Cia, ww29.I29Tip, ww29.I29Cod, ww29.I29Prv)
        TxtError = ww29.TxtError.Trim
        Mostrar_Error()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only layers whose I29Ex2 stock is zero can be deleted. The filter adds agency and document
    ''' number to the cost pair, so it is narrower than the modify path.
    ''' </summary>
    Private Sub Eliminar_Costo()
        HayError = False
        TxtError = ""
        If SelExi2 <> 0 Then
            TxtError = "No puede Eliminar una Capa de Costo que tiene Existencia "
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If
        TxtError = "Esta  seguro que quiere ELIMINAR la Capa de costo" + vbCrLf
        TxtError += "registrada con el Documento Nro.: " + SelNAut.ToString
        wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question)
        TxtError = ""
        ' With YesNo buttons, No is the only way out; Yes continues to the delete.
        If wResp = Windows.Forms.DialogResult.No Then Exit Sub
        ww29.strTabla = "DELETE FROM " + ww29.tInv29c
        ww29.strTabla += "Where I29Cia = " + ww29.I29Cia.ToString
        ww29.strTabla += " And I29Tip = " + ww29.I29Tip.ToString
        ww29.strTabla += " And I29Cod = " + ww29.I29Cod.ToString
        ww29.strTabla += " And I29Prv = " + ww29.I29Prv.ToString
        ww29.strTabla += " And I29Age = " + SelAgen.ToString
        ww29.strTabla += " And I29Aut = " + SelNAut.ToString
        ww29.strTabla += " And I29Cos = " + SelCosb.ToString(System.Globalization.CultureInfo.InvariantCulture)
        ww29.strTabla += " And I29Cus = " + SelCosD.ToString(System.Globalization.CultureInfo.InvariantCulture) + " "
        ww29.strValores = ""
        ww29.strFiltro = ""
        ww29.Elimina_Reg()
        TxtError = "Registro Eliminado "
        Mostrar_Error()
        Validar_Datos()
    End Sub

    ''' <summary>
    ''' After confirmation, runs Repara_Capa on a fresh instance with the same product keys,
    ''' reloads, and compares total stock before and after.
    ''' </summary>
    Private Sub Consolidar_Costos()
        TxtError = "Consolidar Costos por Agencia." + vbCrLf
        TxtError += "1. Elimina Capas con Existencia = 0" + vbCrLf
        TxtError += "2. Sumariza los registros identicos" + vbCrLf
        TxtError += "   por Agencia y Costo. " + vbCrLf
        TxtError += "Quiere Continuar ? "
        wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question)
        If wResp = Windows.Forms.DialogResult.No Then Exit Sub
        Cursor = Cursors.WaitCursor
        wx29 = New clInv29
        wx29.I29Cia = ww29.I29Cia
        wx29.I29Tip = ww29.I29Tip
        wx29.I29Cod = ww29.I29Cod
        wx29.I29Prv = ww29.I29Prv
        wx29.Repara_Capa()
        TxtError = wx29.TxtError.Trim
        Cursor = Cursors.Default
        ' Captured before Validar_Datos recomputes ExisTot: 40 before and 38 after shows an error
        ' naming 40 units.
        Dim AntesEx As Integer = ExisTot
        Mostrar_Error()
        Validar_Datos()
        If AntesEx <> ExisTot Then
            TxtError = "Error al Consolidar Capas de Costo. Antes habia: " + AntesEx.ToString + " Unidades"
            Mostrar_Error()
        End If
    End Sub

    ''' <summary>
    ''' Acts on the clicked column's upper-cased name: delete button, modify button, or cost cells
    ''' copied into the edit boxes; header clicks have index -1 and are ignored.
    ''' </summary>
    Private Sub DG29_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG29.CellClick
        Dim wMon As Decimal = 0
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        If DG29.RowCount < 1 Then Exit Sub
        Dim WW As Integer = e.ColumnIndex
        Dim CmpoGrid As String = DG29.Columns(WW).Name.Trim.ToUpper
        If DG29.CurrentRow.Index < 0 Then Exit Sub
        If CmpoGrid = "BTNELI" Then
            ' Cell values go through ToString and are then implicitly converted into the numeric
            ' Sel fields.
            SelNAut = DG29.CurrentRow.Cells("I29AUT").Value.ToString
            SelAgen = DG29.CurrentRow.Cells("I29AGE").Value.ToString
            SelCosb = DG29.CurrentRow.Cells("I29COS").Value.ToString
            SelCosD = DG29.CurrentRow.Cells("I29CUS").Value.ToString
            SelExi2 = DG29.CurrentRow.Cells("I29Ex2").Value.ToString
            Eliminar_Costo()
            Exit Sub
        End If
        If CmpoGrid = "BTNMOD" Then
            SelNAut = DG29.CurrentRow.Cells("I29AUT").Value.ToString
            SelAgen = DG29.CurrentRow.Cells("I29AGE").Value.ToString
            SelCosb = DG29.CurrentRow.Cells("I29COS").Value.ToString
            SelCosD = DG29.CurrentRow.Cells("I29CUS").Value.ToString
            Abrir_Mod_Costo()
            Exit Sub
        End If
        ' A Bs cost click copies both costs and a US cost click copies only the US one; the Sel
        ' fields stay as they were, so Valida_Costo still compares with the row picked through
        ' BTNMOD.
        If CmpoGrid = "I29COS" Then
            TxtCosBs.Text = DG29.CurrentRow.Cells("I29COS").Value.ToString
            TxtCosUs.Text = DG29.CurrentRow.Cells("I29CUS").Value.ToString
            Exit Sub
        End If
        If CmpoGrid = "I29CUS" Then
            TxtCosUs.Text = DG29.CurrentRow.Cells("I29CUS").Value.ToString
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Only digits and Backspace get through; Handled = True swallows every other key.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAge.KeyPress, TxtAgeNew.KeyPress
        Dim Ch As Char
        Ch = e.KeyChar
        If (Ch >= "0"c AndAlso Ch <= "9"c) Or Ch = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Also accepts the session's decimal sign from Signo_Dec_User; minus and grouping signs are
    ''' rejected.
    ''' </summary>
    Private Sub SoloMontos_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCosBs.KeyPress, TxtCosUs.KeyPress, TxtCosBsNew.KeyPress, TxtCosUsNew.KeyPress
        Dim Ch As Char
        Ch = e.KeyChar
        If (Ch >= "0"c AndAlso Ch <= "9"c) Or Ch = ChrW(Keys.Back) Or Ch = SaguFact.SegSagu.Signo_Dec_User Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' When In2901m returns a record, the new-layer panel is filled with agency 1 and the returned
    ''' costs and enabled; Nothing leaves the panel unchanged.
    ''' </summary>
    Private Sub BtnResumen_Click(sender As Object, e As EventArgs) Handles BtnResumen.Click
        Cursor = Cursors.WaitCursor
        Dim ZZ As In2901m = New In2901m
        ZZ.FactIN2901m(ww29)
        Cursor = Cursors.Default
        If ZZ.RetornoIn2901m Is Nothing Then Exit Sub
        TxtAgeNew.Text = 1
        TxtCosBsNew.Text = ZZ.RetornoIn2901m.I29Cos
        TxtCosUsNew.Text = ZZ.RetornoIn2901m.I29Cus
        PanelNew.Enabled = True
    End Sub

    ''' <summary>
    ''' Toggling the stock filter reloads the grid.
    ''' </summary>
    Private Sub CBExistencia_CheckedChanged(sender As Object, e As EventArgs) Handles CBExistencia.CheckedChanged
        Validar_Datos()
    End Sub

    ''' <summary>
    ''' Clears the message, enables the new-layer panel and reloads with the current agency filter.
    ''' </summary>
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Mostrar_Error()
        PanelNew.Enabled = True
        Validar_Datos()
    End Sub

    ''' <summary>
    ''' Mostrar_Error runs before the HayError test, so a valid entry also clears the message label.
    ''' </summary>
    Private Sub BtnModCos_Click(sender As Object, e As EventArgs) Handles BtnModCos.Click
        Valida_Costo()
        Mostrar_Error()
        If HayError Then Exit Sub
        TxtError = "Esta  seguro que quiere cambiar el Costo a la Capa," + vbCrLf
        TxtError += "y a Todos los registros de Venta y e Inventario que" + vbCrLf
        TxtError += "tengan ambos costos ?"
        wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question)
        TxtError = ""
        If wResp = Windows.Forms.DialogResult.No Then Exit Sub
        ' Validar_Datos afterwards reloads the grid with the new costs and closes the change
        ' panel.
        Modificar_Costo()
        Validar_Datos()
    End Sub

    ''' <summary>
    ''' Shows the error or success message left by Crea_Nuevo_Costo.
    ''' </summary>
    Private Sub BtnNewCos_Click(sender As Object, e As EventArgs) Handles BtnNewCos.Click
        Crea_Nuevo_Costo()
        Mostrar_Error()
    End Sub

    Private Sub Btn_Consolidar_Click(sender As Object, e As EventArgs) Handles Btn_Consolidar.Click
        Consolidar_Costos()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
