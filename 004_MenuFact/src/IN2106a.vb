Imports MenuFact.SaguFact


Public Class IN2106a
    ' Retorna un objeto de este tipo a traves de esta propiedad
    Public RetornoIN2106a As RetornoIN2106a = Nothing


    ' Creacion del objeto que sera utilizado para la seleccion de filtros
    Dim wIn21f As clInv21 = Nothing

    Dim PrgTitulo As String = " IN2106a - Consulta Productos para la Venta "
    ' declaracion de variables de trabajo
    Dim SavCia As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCod As Integer = 0
    Dim SavPrv As Integer = 0
    Dim SavFab As String = 0
    Dim SavSor As String = "0"
    Dim HayError As Boolean = False
    Dim TxtError As String
    Dim wResp As DialogResult
    Dim wIndex As Integer = 0

    ' Iniciar el Programa
    Public Sub FactIn2106a()
        Me.Text = Name &
                  ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim &
                  ",  Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV.ToString

        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        SavCia = FacDTMem.ww01a.I01Cia

        SavTip = FacDTMem.wwD01.D01Nro
        ' The type box starts with the type from FacDTMem.wwD01. The user can clear it, and it
        ' then reads as 0.
        TxtI21Tip.Text = SavTip

        ' Index 1 is "A: Activos", so the screen starts on active products only.
        ComboSit.SelectedIndex = 1

        ComboI21Sor.SelectedIndex = 5


        ' ShowDialog blocks until the form closes, so the caller can read RetornoIN2106a as soon
        ' as FactIn2106a returns. It stays Nothing unless a row was picked with Sel.
        ShowDialog()

    End Sub

    ' Validar todos los filtros ingresados
    Private Sub ValidaTodo()
        ' Cambiar el Puntero a Modo de Espera
        Cursor = Cursors.WaitCursor
        ' Reiniciar el Switch de Error
        HayError = False

        ' Crear el Objeto a ser mandado al validador
        wIn21f = New clInv21
        wIn21f.I21Cia = FacDTMem.ww01a.I01Cia

        ' Validacion del Filtro de Estado => A:Activos; R:Retirados; T:Todos
        wIn21f.I20Sit = ComboSit.SelectedItem.substring(0, 1)

        ' Validacion del Filtro de Origen => "0: Codigo Vigente; 3: Codigo del Proveedor; 5: Codigo Anterior o Alias; 6: Unido a Otro Producto; 9: Eliminado (Sin USO); T: Mostrar TODOS"
        SavSor = ComboI21Sor.SelectedItem.substring(0, 1)
        ' Both "0" and "T" send I21Sor = 0. Solo_Sor_Oficial is the only thing that tells them
        ' apart.
        If SavSor = "0" Then
            ' Validar Codigo de Fabrica Oficial
            wIn21f.Solo_Sor_Oficial = True
            wIn21f.I21Sor = 0
        Else
            wIn21f.Solo_Sor_Oficial = False
            If SavSor = "T" Then
                wIn21f.I21Sor = 0
            Else
                ' Si no va a la casilla de Codigo Oficial
                wIn21f.I21Sor = SavSor
            End If
        End If

        ' Validar los diferentes campos de este filtro
        If HayError = False Then Valida_Tip()
        If HayError = False Then Valida_Cod()
        If HayError = False Then Valida_Prv()
        If HayError = False Then Valida_Fab()
        If HayError = False Then Valida_Nam()
        If HayError = False Then Valida_Commo()
        If HayError = False Then Valida_Linea()
        If HayError = False Then Valida_Sub_Linea()

        ' Validar que por lo menos haya una idea de donde empezar
        If HayError = False Then
            ' Type, origin and status are not counted as narrowing filters. With only those set,
            ' the user must confirm, and answering No skips Ubica_Productos.
            If wIn21f.I21Cod = 0 And wIn21f.I21Prv = 0 And
               wIn21f.I11Cmt = 0 And wIn21f.I21Lin = 0 And
               wIn21f.I21Sln = 0 And wIn21f.I21Nam.Length < 1 And wIn21f.I21Fab.Length < 1 Then
                TxtError = "Usted NO ha colocado un filtro de busqueda tal como: " & vbCrLf &
                   "Linea, Sub_Linea, Fabrica, o Descripcion. " & vbCrLf &
                   "La busqueda puede tardar varios segundos o minutos. " & vbCrLf &
                   "Seguro que quiere continuar ?"

                wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If wResp = DialogResult.No Then HayError = True
            End If
        End If

        ' Leer Base de Datos e Ingresar Productos en Grilla
        If HayError = False Then Ubica_Productos()

        ' Cambiar el Puntero a Modo Normal
        Cursor = Cursors.Default
    End Sub

    ' Validar el campo de Tipo del Producto
    Private Sub Valida_Tip()
        wIn21f.I21Tip = 0
        If TxtI21Tip.Text.Length > 0 Then
            ' The text is converted to Integer implicitly. SoloNumeros_KeyPress limits typing to
            ' digits and backspace.
            wIn21f.I21Tip = TxtI21Tip.Text
        End If

        ' Blanking a zero keeps "0" or "00" from staying in the box as if it were a real filter.
        If wIn21f.I21Tip = 0 Then TxtI21Tip.Text = ""
    End Sub

    ' Validar el campo de Codigo interno del Producto (7 Digitos Numericos)
    Private Sub Valida_Cod()
        wIn21f.I21Cod = 0
        If TxtI21Cod.Text.Length > 0 Then
            ' Valida_Cod runs before the factory code, description, commodity, line and sub-line
            ' checks. Clearing those boxes here means a product code search ignores them.
            wIn21f.I21Cod = TxtI21Cod.Text

            ' Blanquear los siguientes campos para concentrarse en el Codigo del Producto
            TxtI21Fab.Text = ""
            TxtI21Nam.Text = ""
            TxtI11Cmt.Text = ""
            TxtI21Lin.Text = ""
            TxtI21Sln.Text = ""
        End If
        If wIn21f.I21Cod = 0 Then TxtI21Cod.Text = ""
    End Sub

    ' Validar el valor del Proveedor 7 Digitos
    Private Sub Valida_Prv()
        wIn21f.I21Prv = 0
        If TxtI21Prv.Text.Length > 0 Then
            wIn21f.I21Prv = TxtI21Prv.Text
        End If

        If wIn21f.I21Prv = 0 Then TxtI21Prv.Text = ""
    End Sub

    ' Validar el valor del Codigo del fabricante
    Private Sub Valida_Fab()
        ' The trimmed, uppercased value is written back, so the box shows exactly what was
        ' searched.
        wIn21f.I21Fab = TxtI21Fab.Text.Trim.ToUpper
        TxtI21Fab.Text = wIn21f.I21Fab
    End Sub

    ' Validar el valor de la Descripcion Comercial del Producto
    Private Sub Valida_Nam()
        wIn21f.I21Nam = TxtI21Nam.Text.Trim.ToUpper
        TxtI21Nam.Text = wIn21f.I21Nam
    End Sub

    ' Validar el Commoditie y de existir, blanquear los campos de Linea y Sub-Linea
    Private Sub Valida_Commo()
        wIn21f.I11Cmt = 0
        If TxtI11Cmt.Text.Length > 0 Then
            wIn21f.I11Cmt = TxtI11Cmt.Text
        End If

        ' A commodity clears line and sub-line before Valida_Linea and Valida_Sub_Linea read them.
        ' Commodity then wins over any line typed by hand.
        If wIn21f.I11Cmt > 0 Then
            TxtI21Lin.Text = ""
            TxtI21Sln.Text = ""
        End If
    End Sub

    ' Validar el Codigo de la Linea 
    Private Sub Valida_Linea()
        ' Leer las Lineas del Inventario
        If FacDTMem.ww11a Is Nothing Then FacDTMem.CargarInv11()

        wIn21f.I21Lin = 0
        If TxtI21Lin.Text.Length > 0 Then
            wIn21f.I21Lin = TxtI21Lin.Text
        End If

        ' Si no hay Linea No puede haber Sub-Linea 
        If wIn21f.I21Lin = 0 Then TxtI21Sln.Text = ""

        If wIn21f.I21Lin = 0 Then
            TxtI21Lin.Text = ""
        Else
        End If
    End Sub

    ' Validar Codigo de la Sub-Linea
    Private Sub Valida_Sub_Linea()
        wIn21f.I21Sln = 0
        If TxtI21Sln.Text.Length > 0 Then
            wIn21f.I21Sln = TxtI21Sln.Text
        End If

    End Sub

    ' Desplegar los Productos en la Grilla
    Private Sub Ubica_Productos()
        wIn21f.LeeReg()

        ' AutoGenerateColumns is off, so only the designer columns appear, bound through their
        ' DataPropertyName.
        DG21.AutoGenerateColumns = False
        DG21.DataSource = wIn21f.Dt21
        LblCanReg.Text = "Registros: " & wIn21f.Dt21.Rows.Count
    End Sub

    ' Ver los Acumulados de Movimientos en Inventarios
    Private Sub Ver_Acumulados()
        Dim wAcuIn01 As New In2806a
        ' This form stays hidden while the history screen is open. It is shown again only after
        ' FactIn2806a_Prd returns.
        Visible = False
        SavCia = FacDTMem.ww01a.I01Cia
        wAcuIn01.FactIn2806a_Prd(SavCia, SavTip, SavCod, SavPrv, 0)
        Visible = True
    End Sub

    ' Mostrar Informacion de Existencia de Inventario
    Private Sub Ver_Existencia()
        Dim wIn2206c As New IN2206c
        wIn2206c.FactIN2206c(SavTip, SavCod, SavPrv)
    End Sub

    ' Mostrar el Registro
    Private Sub Ver_Registro()
        Dim wIn2005a As New In2005a
        wIn2005a.FactIn2005a(SavCia, SavTip, SavCod)
    End Sub

    ' Modificar el Registro
    Private Sub Modificar_21()
        Dim wIn21 As New clInv21
        wIn21.I21Cia = SavCia
        wIn21.I21Tip = SavTip
        wIn21.I21Cod = SavCod

        Dim wMtcIn2101 As New IN2101a
        wMtcIn2101.PrgIn2101a(wIn21)

    End Sub

    ' Rutina para controlar que solo acepte numeros en la Caja
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI21Tip.KeyPress, TxtI21Cod.KeyPress, TxtI21Prv.KeyPress, TxtI21Lin.KeyPress, TxtI21Sln.KeyPress, TxtI11Cmt.KeyPress
        Dim key As Char = e.KeyChar
        ' Backspace is allowed so numeric boxes can still be edited.
        If (key >= "0"c AndAlso key <= "9"c) Or key = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The factory code and the description are used one at a time. Any key in this box clears the
    ''' description and the commodity.
    ''' </summary>
    Private Sub TxtI21Fab_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI21Fab.KeyPress
        If TxtI21Nam.Text.Length < 1 Then Exit Sub
        TxtI21Nam.Text = ""
        TxtI11Cmt.Text = ""
    End Sub

    ''' <summary>
    ''' Any key in the description clears the factory code, the reverse of TxtI21Fab_KeyPress.
    ''' </summary>
    Private Sub TxtI21Nam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI21Nam.KeyPress
        If TxtI21Fab.Text.Length < 1 Then Exit Sub
        TxtI21Fab.Text = ""
    End Sub

    Private Sub DG21_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG21.CellClick

        ' Validar que la Grilla tenga algo
        If DG21.RowCount < 1 Then Exit Sub

        Dim wRow As Integer = e.RowIndex
        Dim wcol As Integer = e.ColumnIndex
        ' Validar que el indice de fila este dentro de los parametros.
        If wRow < 0 Then Exit Sub
        If wcol < 0 Then Exit Sub

        ' Column names are compared in uppercase, so the checks below must use uppercase literals.
        Dim wColName = DG21.Columns(wcol).Name.Trim.ToUpper()


        ' Sel is handled before SavTip, SavCod and SavPrv are loaded from the row, so picking a
        ' product leaves those saved values unchanged.
        If wColName = "BTNSEL" Then
            ' Regresar la informacion al Principal del Producto
            RetornoIN2106a = New RetornoIN2106a
            ' The values come from CurrentRow, not from e.RowIndex. The grid is read-only, so
            ' clicking a button cell also makes its row current.
            RetornoIN2106a.I21Tip = DG21.CurrentRow.Cells("I21TIP").Value
            RetornoIN2106a.I21Cod = DG21.CurrentRow.Cells("I21COD").Value
            RetornoIN2106a.I21Prv = DG21.CurrentRow.Cells("I21PRV").Value
            RetornoIN2106a.I21Fab = DG21.CurrentRow.Cells("I21FAB").Value
            RetornoIN2106a.I21Nam = DG21.CurrentRow.Cells("I21NAM").Value
            Me.Close()
            Exit Sub
        End If

        ' Obtener el numero de Tipo del Producto a Consultar.
        SavTip = DG21.CurrentRow.Cells("I21TIP").Value.ToString
        ' Obtener el numero de Codigo del Producto a Consultar.
        SavCod = DG21.CurrentRow.Cells("I21COD").Value.ToString
        ' Obtener el numero de Codigo del Proveedor del Producto a Consultar.
        SavPrv = DG21.CurrentRow.Cells("I21PRV").Value.ToString


        If wColName = "BTNACU" Then
            ' Ver Acumulados de Movimientos
            Ver_Acumulados()
            Exit Sub
        End If

        If wColName = "BTNEXI" Then
            ' Ver Existencias del Producto
            Ver_Existencia()
            Exit Sub
        End If

        If wColName = "BTNVER" Then
            ' Ver el Registro del Producto
            Ver_Registro()
            Exit Sub
        End If

        If wColName = "BTNMOD" Then
            ' Modificar el Registro del Producto
            Modificar_21()
            Exit Sub
        End If


    End Sub


    Private Sub BtnVerCommo_Click(sender As Object, e As EventArgs) Handles BtnVerCommo.Click
        Cursor = Cursors.WaitCursor
        Dim wIn10 As New IN1008a
        wIn10.PrgIn1008a()
        Cursor = Cursors.Default

        ' Validar que se haya seleccionado algo
        If wIn10.RetornoIN1008a Is Nothing Then Exit Sub

        ' Se coloca el numero del Commoditie seleccionado
        TxtI11Cmt.Text = wIn10.RetornoIN1008a.I10COMM

        ' Se coloca la Linea y se limpia la caja de Sublinea
        TxtI21Lin.Text = wIn10.RetornoIN1008a.I11LIN
        TxtI21Sln.Text = ""

        ' Se limpian las cajas de Codigo de Fabrica y Nombre
        TxtI21Fab.Text = ""
        TxtI21Nam.Text = ""

        ' Validar para ver si hay Linea suficiente para realizar el Query
        ValidaTodo()
    End Sub

    Private Sub BtnVerLineas_Click(sender As Object, e As EventArgs) Handles BtnVerLineas.Click
        Cursor = Cursors.WaitCursor
        Dim wIn11 As New IN1106a
        Dim wCmt As Integer = 0
        ' A commodity of 0 is passed to the line screen.
        wIn11.PrgIn1106a(wCmt)
        Cursor = Cursors.Default

        ' Validar que se haya seleccionado algo
        If wIn11.RetornoIN1106a Is Nothing Then Exit Sub

        ' Se dejan limpias las cajas de Commoditie y Descripcion del mismo
        TxtI11Cmt.Text = ""

        ' Se poblan las cajas de Linea y Sublinea
        TxtI21Lin.Text = wIn11.RetornoIN1106a.I11Lin
        TxtI21Sln.Text = wIn11.RetornoIN1106a.I12Sub

        ' Se limpian las cajas de Codigo de Fabrica y Nombre
        TxtI21Fab.Text = ""
        TxtI21Nam.Text = ""

        ' Validar para ver si hay Linea suficiente para realizar el Query
        ValidaTodo()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()

    End Sub
End Class
