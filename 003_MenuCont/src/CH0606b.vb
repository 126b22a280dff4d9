''' <summary>
''' Picks one auxiliary of a group. ConCh0606b puts the operator and group name in the title, loads
''' the shared Con06h and Con06i caches if they are empty, fills the grid and shows the form
''' modally. BuscaDatos filters the group's auxiliaries by the typed description, and Buscar runs it
''' again. Clicking a row's select button copies that row's key fields into RetornoCh0606b and
''' closes the form. Errors appear in LblMsg through MostrarError rather than in message boxes.
''' </summary>
Public Class CH0606b
    ''' <summary>
    ''' Stays Nothing unless a row's select button is clicked, so the caller can treat Nothing as
    ''' cancelled.
    ''' </summary>
    Public RetornoCh0606b As RetornoCh0606b = Nothing
    Dim HayError As Boolean
    Dim TxtError As String
    ''' <summary>
    ''' The group being browsed. ConCh0606b sets it once, and every search reuses it.
    ''' </summary>
    Private SavIde As Integer = 0

    Public Sub ConCh0606b(pIde As Integer)

        Text = Text + "Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CStr(SaguComun.SegSagu.Wp03a.P03aNIV)
        SavIde = pIde

        ' The caches are loaded only on first use; later calls reuse whatever they already hold.
        If SaguComun.ConDTMem.wCon06h Is Nothing Then SaguComun.ConDTMem.CargarCon06h()
        If SaguComun.ConDTMem.wCon06i Is Nothing Then SaguComun.ConDTMem.CargarCon06i()

        ' Ubicar_En_Dt sets Existe. When the group is not found, the title shows only the number.
        SaguComun.ConDTMem.wCon06h.Ubicar_En_Dt(SavIde)
        If SaguComun.ConDTMem.wCon06h.Existe Then
            LblTit.Text = "GRUPO: " & SavIde & " - " & SaguComun.ConDTMem.wCon06h.C06NomH.Trim
        Else
            LblTit.Text = "GRUPO: " & SavIde
        End If

        BuscaDatos()

        ' Blocks until the form closes, so RetornoCh0606b is final when this returns.
        ShowDialog()

    End Sub

    Private Sub BuscaDatos()

        HayError = False
        ' The description is trimmed and uppercased before it is used as the filter.
        SaguComun.ConDTMem.wCon06i.Ubicar_En_Dt_Nam(SavIde, TxtNam.Text.Trim.ToUpper)
        ' Only the columns defined in the designer are shown; none are generated from the table.
        DG06i.AutoGenerateColumns = False
        If SaguComun.ConDTMem.wCon06i.Existe Then
            DG06i.DataSource = SaguComun.ConDTMem.wCon06i.Dt06w
            LblCanReg.Text = "Cantidad de Registros: " + CStr(SaguComun.ConDTMem.wCon06i.Dt06w.Rows.Count)
        Else
            DG06i.DataSource = Nothing
            LblCanReg.Text = "Cantidad de Registros: 0"
            ' No match counts as an error, so MostrarError paints the message maroon.
            HayError = True
            TxtError = "El Grupo: " & SavIde & " NO tiene Auxiliares con esa descripcion"
        End If
        MostrarError()

    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        ' Resetting to the title's colour keeps an earlier error colour from lingering.
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    Private Sub DG06i_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG06i.CellClick

        If DG06i.RowCount < 1 Then Exit Sub
        ' Header clicks give negative indices and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If DG06i.Columns(e.ColumnIndex).Name.Trim.ToUpper <> "BTNSEL" Then Exit Sub

        RetornoCh0606b = New RetornoCh0606b
        RetornoCh0606b.C06Ide = CInt(DG06i.CurrentRow.Cells("C06Ide").Value)
        RetornoCh0606b.C06Aux = CInt(DG06i.CurrentRow.Cells("C06Aux").Value)
        RetornoCh0606b.C06Nom = CStr(DG06i.CurrentRow.Cells("C06Nom").Value).Trim
        RetornoCh0606b.C06Cia = CInt(DG06i.CurrentRow.Cells("C06Cia").Value)
        RetornoCh0606b.C06Cod = CInt(DG06i.CurrentRow.Cells("C06Cod").Value)
        Close()

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        BuscaDatos()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
