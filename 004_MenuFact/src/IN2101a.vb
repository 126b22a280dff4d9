' Maintains the factory codes listed for one product: it locates the product from the record
' handed to PrgIn2101a, loads all its factory-code rows into the grid, and lets the operator add
' an alias, edit, delete, promote a code to official (status 0) or open the price screen. Form
' fields carry state between steps: the Sav values hold validated text-box input, the w values
' hold the grid row last clicked, and Es_Inc switches the Agregar button between insert and
' modify. After each change Inicializa_Form reloads the grid, shows the pending message and clears
' the inputs.
Imports ALLAREX.AccesoDatos
Imports LanmedexFact
Imports LanmedexFact.SegLanmedex

Public Class IN2101a
    ''' <summary>
    ''' Product header record; it is filled once in Ubicar_Producto and its keys are reused by every
    ''' later reload and insert.
    ''' </summary>
    Dim ww20p As clInv20 = Nothing
    Dim ww21f As clInv21 = Nothing
    Dim PrgTitulo As String = "Prg.: " & Name
    Dim TxtError As String = ""
    Dim HayError As Boolean = False

    ''' <summary>
    ''' True means the Agregar button inserts a new alias; False is set only by the grid's modify
    ''' button and means the button updates the row whose original code is in wFab.
    ''' </summary>
    Dim Es_Inc As Boolean = True
    Dim SavPrv As Integer = 0
    Dim SavSor As Integer = 0
    Dim SavFab As String = ""
    Dim SavTec As String = ""

    Dim wPrv As Integer = 0
    Dim wFab As String = ""
    Dim wSor As Integer = 0
    Dim wTec As String = ""
    Dim w32C As Integer = 0
    Dim w34C As Integer = 0


    ''' <summary>
    ''' Entry point: only Cia, Tip and Cod of pCl21 are used, and the dialog opens only if the
    ''' product exists, so a missing product leaves just the error message.
    ''' </summary>
    Public Sub PrgIn2101a(ByRef pCl21 As clInv21)
        Me.Text = Name & ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        ww21f = pCl21
        HayError = False
        If Not HayError Then Call Ubicar_Producto()
        'NO Requiere validacion de Nivel Supervisor
        If Not HayError Then Call Ubicar_Cod_Fabr()

        Call Mostrar_Error()
        If Not HayError Then Me.ShowDialog()
    End Sub

    Private Sub Ubicar_Producto()
        ww20p = New clInv20
        ww20p.I20Cia = ww21f.I21Cia
        ww20p.I20Tip = ww21f.I21Tip
        ww20p.I20Cod = ww21f.I21Cod
        ww20p.LeeReg()
        If Not ww20p.Existe Then
            HayError = True : TxtError = "No Existe el Producto: Cia:" & ww20p.I20Cia.ToString &
                "Tip:" & ww20p.I20Tip.ToString &
                "Codigo:" & ww20p.I20Cod.ToString : Me.Close() : Exit Sub
        End If
        LblI20Tip.Text = ww20p.I20Tip
        LblI20Cod.Text = ww20p.I20Cod
        LblI20Nam.Text = ww20p.I20Nam.Trim
    End Sub

    ''' <summary>
    ''' ww21f is replaced by a fresh instance keyed from the product, so the grid always reflects
    ''' the stored rows rather than the caller's record; Solo_Sor_Oficial is off, which keeps alias
    ''' rows in the list as well as the official one.
    ''' </summary>
    Private Sub Ubicar_Cod_Fabr()
        Me.Cursor = Cursors.WaitCursor
        ww21f = New clInv21
        ww21f.Solo_Sor_Oficial = False
        ww21f.I21Cia = ww20p.I20Cia
        ww21f.I21Tip = ww20p.I20Tip
        ww21f.I21Cod = ww20p.I20Cod
        ww21f.Lee_Reg_Fab()
        ' Columns come from the designer, and the click handler relies on the cell names I21Prv,
        ' I21Fab, I21Sor, I21Tec, UsoInv32 and UsoInv34.
        DG21.AutoGenerateColumns = False
        DG21.DataSource = ww21f.Dt21
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Inicializa_Form()
        Call Ubicar_Cod_Fabr()
        Call Mostrar_Error()
        Call Limpiar_Input()
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure; TxtError is cleared first so an old
    ''' message cannot reappear.
    ''' </summary>
    Private Sub Valida_Todo()
        HayError = False
        TxtError = ""
        If Not HayError Then Call Valida_Campos()
        If Not HayError Then Call Valida_Dup_Dt()
        If Not HayError Then Call Valida_Dup_File()
        Call Mostrar_Error()
    End Sub

    Private Sub Valida_Campos()
        SavPrv = 0
        If TxtI21Prv.Text.Length > 0 Then SavPrv = TxtI21Prv.Text
        If SavPrv = 0 Then TxtError = "El Codigo del Proveedor NO puede ser CERO" : HayError = True : TxtI21Prv.Focus() : Exit Sub

        SavSor = 0
        If TxtI21Sor.Text.Length > 0 Then SavSor = TxtI21Sor.Text
        ' Only statuses 0, 5 and 9 are kept; any other value, for example 3, is rewritten as 5
        ' both in the box and in SavSor. An empty box gives 0.
        If Not (SavSor = 0 Or SavSor = 5 Or SavSor = 9) Then TxtI21Sor.Text = "5" : SavSor = TxtI21Sor.Text
        SavFab = TxtI21Fab.Text.Trim.ToUpper
        TxtI21Fab.Text = SavFab
        If SavFab.Length < 1 Then TxtError = "El Codigo de FABRICA NO puede estar en Blanco" : HayError = True : TxtI21Fab.Focus() : Exit Sub
        SavTec = TxtI21Tec.Text.Trim.ToUpper
        TxtI21Tec.Text = SavTec
        If SavTec.Length < 1 Then TxtError = "La Descripcion TECNICA, NO puede estar en Blanco" : HayError = True : TxtI21Tec.Focus() : Exit Sub
    End Sub

    Private Sub Valida_Dup_Dt()
        ww21f.Ubicar_EnDt(SavFab)
        ' In modify mode a match is ignored, since the row being edited is itself in the grid.
        If ww21f.Existe Then
            If Es_Inc Then
                TxtError = "Codigo de Fabrica DUPLICADO dentro de este Producto." & vbCrLf & "No lo puede Incorporar." : HayError = True : TxtI21Fab.Focus() : Exit Sub
            Else
            End If
        Else
        End If
    End Sub

    Private Sub Valida_Dup_File()
        If Es_Inc Then
            ' Only inserts are checked against the whole company; the first row found in DtWk
            ' identifies the product that already owns the code.
            ww21f.Ubicar_EnFile(ww20p.I20Cia, SavFab)
            If ww21f.Existe Then
                TxtError = "Codigo de Fabrica DUPLICADO y Asignado a otro Producto." & vbCrLf &
                "Cia: " & ww21f.DtWk.Rows(0).Item("I21Cia") &
                ", Tip: " & ww21f.DtWk.Rows(0).Item("I21Tip") &
                ", Cod: " & ww21f.DtWk.Rows(0).Item("I21Cod") &
                ", Prv: " & ww21f.DtWk.Rows(0).Item("I21Prv")
                HayError = True : TxtI21Fab.Focus() : Exit Sub
            Else
            End If
        Else
        End If
    End Sub

    Private Sub Mostrar_Error()
        ' The message is shown once and then cleared. An empty message blends into the form
        ' background, an error is painted maroon and an informational message takes the title
        ' colour.
        LblMsg.Text = TxtError : TxtError = ""
        If LblMsg.Text.Length < 1 Then LblMsg.BackColor = Me.BackColor : Exit Sub
        If HayError Then
            LblMsg.BackColor = Color.Maroon
        Else
            LblMsg.BackColor = LblTit.BackColor
        End If
    End Sub

    Private Sub Limpiar_Input()
        TxtI21Prv.Text = ""
        TxtI21Sor.Text = ""
        TxtI21Fab.Text = ""
        TxtI21Tec.Text = ""

        TxtI21Prv.ReadOnly = False
        TxtI21Fab.ReadOnly = False
        BtnAgregar.Text = "Agregar"
        Es_Inc = True
    End Sub

    ''' <summary>
    ''' Relies on the w fields set by the grid click. Deletion is refused if inventory or sales
    ''' movements use the code, if it is the product's only code, or if it is the official code
    ''' (status 0) and the operator level is above 0, so only level 0 may delete an official code.
    ''' </summary>
    Private Sub Eliminar_Reg()
        HayError = False
        If w32C > 0 Or w34C > 0 Then TxtError = "No puede Eliminar Este Codigo. Esta utilizado Por Productos Historicos. " & vbCrLf &
                "Mov.Inv.: " & w32C.ToString & ", Mov.Vta.: " & w34C.ToString : HayError = True : Call Mostrar_Error() : Exit Sub

        If ww21f.Dt21.Rows.Count < 2 Then TxtError = "No puede Eliminar el UNICO Codigo de Fabrica que tiene Asignado este Producto" : HayError = True : Call Mostrar_Error() : Exit Sub
        If wSor = 0 Then If SegLanmedex.Wp03a.P03aNIV > 0 Then TxtError = "No puede Eliminar un Codigo de Fabrica ACTIVO. (St:0)" & vbCrLf &
                 "Paselo de: St=0 a otro Cod. Fabrica con St=5 Utilizando el Boton: 'FAB'" : HayError = True : Call Mostrar_Error() : Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ww21f.I21Prv = wPrv
        ww21f.I21Fab = wFab.Trim.ToUpper
        ww21f.I21Sor = wSor
        ww21f.Elimina_Reg21()
        TxtError = "Registro Eliminado" : Call Inicializa_Form()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Two updates run in sequence: the first sends status 0 with a blank code and the values
    ''' I21SOR = 5, and the second sends the chosen code with its current status and the values
    ''' I21SOR = 0. The demotion comes before the promotion.
    ''' </summary>
    Private Sub Codigo_Oficial(pPrv As Integer, pFab As String, pSor As Integer)
        HayError = False
        If pSor = 0 Then TxtError = "Este codigo de Fabrica, YA ES el Codigo OFICIAL o PRINCIPAL. (St:0)" : HayError = True : Call Mostrar_Error() : Exit Sub
        SavFab = pFab.Trim.ToUpper
        ww21f.I21Prv = pPrv
        ww21f.I21Fab = ""
        ww21f.I21Sor = 0
        ww21f.strValores = "I21SOR = 5 "
        ww21f.Modifica_Reg21()

        ww21f.I21Prv = pPrv
        ww21f.I21Fab = pFab.Trim.ToUpper
        ww21f.I21Sor = pSor
        ww21f.strValores = "I21SOR = 0 "
        ww21f.Modifica_Reg21()
        TxtError = "Registro Marcado con St:0 (Codigo Oficial)" : Call Inicializa_Form()
    End Sub

    Private Sub Modificar_PVP(pPrv As Integer)
        ' The form is hidden while the price screen runs and is shown again when that call
        ' returns.
        Me.Visible = False
        Dim f = New In5201a
        f.PrgIn5201a(1, ww21f.I21Tip, ww21f.I21Cod, pPrv)
        Me.Visible = True
    End Sub

    Private Sub BtnAgregar_Click(sender As Object, e As EventArgs) Handles BtnAgregar.Click
        Call Valida_Todo() : If HayError Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        If Es_Inc Then
            ww21f.I21Prv = SavPrv
            ' New codes always start as aliases with zero costs and prices and the current date
            ' from FacDTMem; promotion is done separately with the FAB button.
            ww21f.I21Sor = 5 : ' Denota Sinonomo (Codigo de Fabrica Alias)
            ww21f.I21Fab = SavFab
            ww21f.I21Tec = SavTec
            ww21f.I21Lin = ww20p.I20Lin
            ww21f.I21Sln = ww20p.I20Sln
            ww21f.I21Nam = ww20p.I20Nam
            ww21f.I21Cos = 0
            ww21f.I21Cus = 0
            ww21f.I21Cpa = FacDTMem.ww00a.I00Hoy
            ww21f.I21Pvp = 0
            ww21f.I21Pvpd = 0
            ww21f.I21Pvd = FacDTMem.ww00a.I00Hoy
            ww21f.I21Cop = 0
            ww21f.I21Copd = 0
            ww21f.I21Copf = FacDTMem.ww00a.I00Hoy
            ww21f.Graba_Reg21()
            TxtError = "El Registro fue agregado como ALIAS." & vbCrLf & "Preione el Boton 'FAB' si quier que sea el Codigo OFICIAL o PRINCIPAL." : Call Inicializa_Form() : Me.Cursor = Cursors.Default : Exit Sub
        End If

        ww21f.I21Prv = SavPrv
        ww21f.I21Sor = SavSor
        ' The row is located by the code it had when clicked (wFab), while strValores carries the
        ' new code and description with single quotes doubled, for example O'RING becomes O''RING.
        ww21f.I21Fab = wFab.Trim.ToUpper
        ww21f.strValores = "I21Fab = '" & SavFab.Replace("'", "''") & "'; I21Tec = '" & SavTec.Replace("'", "''") & "'"
        ww21f.Modifica_Reg21()
        TxtError = "El Registro fue MODIFICADO. Revise los Cambios." : Call Inicializa_Form() : Me.Cursor = Cursors.Default : Exit Sub
    End Sub

    Private Sub Dg21_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG21.CellClick
        Call Mostrar_Error()
        If DG21.CurrentRow Is Nothing OrElse DG21.CurrentRow.Index < 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        Dim wColNum = e.ColumnIndex : If wColNum < 0 Then Exit Sub
        Dim wColNom = DG21.Columns(wColNum).Name.Trim.ToUpper
        ' The clicked row's values are copied into the w fields before dispatch, because delete,
        ' promote and price all work from those fields rather than from the text boxes.
        wPrv = DG21.CurrentRow.Cells.Item("I21Prv").Value
        wFab = DG21.CurrentRow.Cells.Item("I21Fab").Value
        wSor = DG21.CurrentRow.Cells.Item("I21Sor").Value
        wTec = DG21.CurrentRow.Cells.Item("I21Tec").Value
        w32C = DG21.CurrentRow.Cells.Item("UsoInv32").Value
        w34C = DG21.CurrentRow.Cells.Item("UsoInv34").Value
        If wColNom = "BTNELI" Then Eliminar_Reg() : Exit Sub
        If wColNom = "BTNMOD" Then
            TxtI21Prv.Text = DG21.CurrentRow.Cells.Item("I21Prv").Value.ToString
            TxtI21Fab.Text = DG21.CurrentRow.Cells.Item("I21Fab").Value
            TxtI21Sor.Text = DG21.CurrentRow.Cells.Item("I21Sor").Value.ToString
            TxtI21Tec.Text = DG21.CurrentRow.Cells.Item("I21Tec").Value.ToString
            ' The provider is locked during modification, but the factory code stays editable so
            ' it can be renamed.
            TxtI21Prv.ReadOnly = True
            BtnAgregar.Text = "Modificar" : Es_Inc = False
            Exit Sub
        End If
        If wColNom = "BTNFAB" Then Codigo_Oficial(wPrv, wFab, wSor) : Exit Sub
        If wColNom = "BTNPVP" Then Modificar_PVP(wPrv) : Exit Sub
    End Sub

    ''' <summary>
    ''' Lets the provider and status boxes accept only typed digits and backspace.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI21Prv.KeyPress, TxtI21Sor.KeyPress
        Dim tecla As Char = e.KeyChar
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Reloads the grid and returns the form to insert mode with empty inputs.
    ''' </summary>
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Call Inicializa_Form()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
