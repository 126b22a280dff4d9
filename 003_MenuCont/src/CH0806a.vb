''' <summary>
''' Shows a modal lookup grid of rows from the shared in-memory table wCon08a, filtered by a status
''' combo, and hands the chosen row back to the caller. ConCh0806a prepares the shared connection
''' and table, sets the combo and opens the dialog. A change of combo index runs Buscadatos, which
''' rebuilds the view and rebinds the grid. Clicking the BTNSEL column fills RetornoCh0806a and
''' closes the form, so the caller reads RetornoCh0806a after ConCh0806a returns.
''' </summary>
Public Class CH0806a
    ''' <summary>
    ''' Stays Nothing when the form closes through BtnSalir or without a row being chosen, so
    ''' callers must check it before use.
    ''' </summary>
    Public RetornoCh0806a As RetornoCh0806a = Nothing

    Dim PrgTitulo As String
    Dim MatrizRetorno() As String
    Dim HayError As Boolean
    Dim TxtError As String
    Dim w08StsNro As Integer = 0

    Sub ConCh0806a(Optional ByVal pCia As Integer = 0, Optional ByVal pConex As HsUtil.LanmedexConex = Nothing)
        PrgTitulo = Me.Name & ": Consulta de Tipo de Comprobante"
        '-----------------
        '--- Arreglo de Conexión
        If SaguComun.Conex Is Nothing Then SaguComun.Conex = pConex
        '--- Validar que las Tablas en Memoria estén identificadas para alojar Data.
        If SaguComun.ConDTMem Is Nothing Then Exit Sub
        '----------------------
        Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        If SaguComun.ConDTMem.wCon08a Is Nothing Then
            SaguComun.ConDTMem.CargarCon08a()
        End If
        '--- Definir Opciones de Combo
        HayError = False
        ' Moving the combo from no selection to index 0 raises SelectedIndexChanged, which fills
        ' the grid before the dialog opens.
        ComboSts.SelectedIndex = 0
        '--- Desplegar FORMULARIO o terminar segun HayError
        If HayError = False Then
            Me.ShowDialog()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Buscadatos()
        If SaguComun.ConDTMem.wCon08a Is Nothing Then SaguComun.ConDTMem.CargarCon08a()
        ' The combo position, not its text, is passed as the status number, so the order of the
        ' combo items decides the filter.
        w08StsNro = ComboSts.SelectedIndex
        SaguComun.ConDTMem.wCon08a.CrearDataView(w08StsNro)
        ' Only the columns defined on the grid are shown, including the BTNSEL button column.
        DGCon08a.AutoGenerateColumns = False
        DGCon08a.DataSource = SaguComun.ConDTMem.wCon08a.Dw08a
        LblCanReg.Text = "Registros: " & SaguComun.ConDTMem.wCon08a.Dw08a.Rows.Count
    End Sub

    Private Sub DGCon08a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCon08a.CellClick
        '----------------------------------------------------------------------------------------------
        '--- Seleccion de detalle en GRID
        If DGCon08a.RowCount <= 0 OrElse e.RowIndex < 0 Then Exit Sub
        '----------------------------------------------------------------------------------------------
        Dim IndiceColumna As Integer = e.ColumnIndex
        ' Column index 0 is ignored, so the select button cannot be the first column.
        If IndiceColumna <= 0 Then Exit Sub
        Dim NombreColumna As String = DGCon08a.Columns(IndiceColumna).Name.Trim.ToUpper
        '----------------------------------------------------------------------------------------------
        Select Case NombreColumna

            Case "BTNSEL"       ' Finalizar Consulta : Retornando Datos
                RetornoCh0806a = New RetornoCh0806a()
                RetornoCh0806a.C08TIP = DGCon08a.CurrentRow.DataBoundItem("C08Tip")
                ' The name is trimmed and the type keeps its raw value, both read by column name
                ' from the bound row.
                RetornoCh0806a.C08NOM = DGCon08a.CurrentRow.DataBoundItem("C08Nom").trim
                Me.Close()

            Case Else

        End Select

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub ComboSts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboSts.SelectedIndexChanged
        Buscadatos()
    End Sub

End Class

''' <summary>
''' Carries the type code and trimmed name of the row the user selected.
''' </summary>
Public Class RetornoCh0806a
    Public C08TIP As Integer
    Public C08NOM As String
End Class
