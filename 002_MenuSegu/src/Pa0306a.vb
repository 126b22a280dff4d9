''' <summary>
''' Shows a modal lookup grid of user records filtered by system code and name, and hands the chosen
''' system/user pair back to the caller through RetornoPa0306a. SeguPa0306a fills the title and
''' system box, loads the grid through ArmaDT, then blocks in ShowDialog until the form closes.
''' Clicking the user column sets the return value and closes the form. Clicking the name column
''' opens a read-only detail form and then clears the return value again. Each reload replaces
''' wwP03a, which is also the object Ver_Detalle searches, so it holds the rows the grid is showing.
''' </summary>
Public Class Pa0306a
    Public RetornoPa0306a As RetornoPa0306a = Nothing
    Dim wwP03a As clPar03a = Nothing
    Dim TxtError As String
    Dim PrgTitulo As String = "Usuarios. Consulta"
    Dim HayError As Boolean
    '===============================================================================================
    ' Consulta de Registros - Comun
    ' Sub   SeguPa0306a() => Abre Consulta de Regsitros
    '                       RetornoPa0306a = Nothing, en caso de Salida sin Ingresar
    '===============================================================================================
    '
    '----------------------------------------------------------------------------------
    ' Sub   SeguPa0306a() => Abre Consulta de Regsitros
    '                       RetornoPa0306a = Nothing, en caso de Salida sin Ingresar
    '----------------------------------------------------------------------------------
    Public Sub SeguPa0306a(paSys As String)
        Text = Text & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV.ToString
        TxtaSys.Text = paSys.Trim
        ArmaDT()
        ShowDialog()
    End Sub
    '
    Private Sub ArmaDT()
        wwP03a = New clPar03a
        ' Filters are trimmed and uppercased before Lee_Par03a reads with them.
        wwP03a.P03aSYS = TxtaSys.Text.Trim.ToUpper
        wwP03a.P03aNombre = TxtaNam.Text.Trim.ToUpper
        wwP03a.Lee_Par03a()
        ' Only the designer-defined columns appear, each bound to a field of Dt03a.
        DGPar03a.AutoGenerateColumns = False
        DGPar03a.DataSource = wwP03a.Dt03a
    End Sub
    '
    Private Sub Ver_Detalle(pSys As String, pUsr As String)
        wwP03a.Ubicar_En_Dt(pSys, pUsr)
        ' Existe reports whether Ubicar_En_Dt found the pair, so no detail form opens for a
        ' missing row.
        If wwP03a.Existe = True Then
            Dim mPa0301b As New Pa0301b
            mPa0301b.Solo_Ver = True
            mPa0301b.SeguPa0301b(wwP03a)
        End If
    End Sub
    '
    Private Sub DGPar03a_CellClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles DGPar03a.CellClick
        Dim xCampo As String
        '
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub
        If DGPar03a.RowCount < 1 Then Exit Sub
        ' The name is uppercased so the comparisons below do not depend on the designer's casing.
        xCampo = DGPar03a.Columns(e.ColumnIndex).Name.Trim.ToUpper
        If DGPar03a.CurrentRow.Index < 0 Then Exit Sub
        '
        If xCampo = "P03AUSER" Then
            RetornoPa0306a = New RetornoPa0306a
            RetornoPa0306a.P03aSyS = DGPar03a.CurrentRow.Cells("P03aSys").Value.ToString
            RetornoPa0306a.P03aUser = DGPar03a.CurrentRow.Cells("P03aUser").Value.ToString
            Me.Close()
            '
        ElseIf xCampo = "P03ANOMBRE" Then
            RetornoPa0306a = New RetornoPa0306a
            RetornoPa0306a.P03aSyS = DGPar03a.CurrentRow.Cells("P03aSys").Value.ToString
            RetornoPa0306a.P03aUser = DGPar03a.CurrentRow.Cells("P03aUser").Value.ToString
            Ver_Detalle(RetornoPa0306a.P03aSyS, RetornoPa0306a.P03aUser)
            ' Reset so that viewing details is not taken as a selection once the dialog closes.
            RetornoPa0306a = Nothing
            '
        Else
            '
        End If
    End Sub
    '
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        ' Re-reads with the current filter text, replacing wwP03a and the grid source.
        ArmaDT()
    End Sub
    '
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
