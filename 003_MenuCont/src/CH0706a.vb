''' <summary>
''' A modal lookup form for records held in the shared `SaguComun.ConDTMem.wCon07c` cache. Callers
''' invoke `ConCh0706a`, which loads the cache once if it is empty. It then fills the grid, either
''' by a name search or with every cached row, and blocks in `ShowDialog`. Clicking the select
''' column fills `RetornoCh0706a` and closes the form, so the caller reads that field after the call
''' returns. Typing in either filter box clears the other, so a search normally uses one filter.
''' </summary>
Public Class CH0706a

    ''' <summary>
    ''' This stays Nothing when the form is closed any other way, so callers must check it before
    ''' use.
    ''' </summary>
    Public RetornoCh0706a As RetornoCh0706a = Nothing
    Public Sub ConCh0706a(ByVal pTexto As String)
        PrgTitulo = Me.Name & ": Consulta Conceptos o memos"
        Me.Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV

        ' The cache is loaded only on the first call, and later calls reuse it.
        If SaguComun.ConDTMem.wCon07c Is Nothing Then SaguComun.ConDTMem.CargarCon07()

        HayError = False

        TxtNam.Text = pTexto.Trim.ToUpper
        If TxtNam.Text.Length > 0 Then

            ' The search text is trimmed, uppercased and suffixed, so " abc" becomes "ABC*".
            TxtNam.Text &= "*"
            Buscadatos()
        Else
            ' When `DtTodos` is Nothing, the grid stays unbound and the form opens empty.
            If SaguComun.ConDTMem.wCon07c.DtTodos IsNot Nothing Then
                Mostrar_Datos(SaguComun.ConDTMem.wCon07c.DtTodos)
            End If
        End If

        Me.ShowDialog()
    End Sub
    Dim DT_Con07a As DataTable
    Dim PrgTitulo As String
    Dim HayError As Boolean
    Dim TxtError As String

    Private Sub Buscadatos()
        Me.Cursor = Cursors.WaitCursor

        '-------- leer con Filtro
        '
        SaguComun.ConDTMem.wCon07c.C07Cod = 0
        ' Both filters on the shared cache object are reset first, so values from an earlier
        ' search do not leak into this query.
        SaguComun.ConDTMem.wCon07c.C07Nom = ""
        If TxtCod.Text.Length > 0 Then
            Dim xCod As Integer
            If Not Integer.TryParse(TxtCod.Text.Trim, xCod) Then
                ' The cursor is restored here because `Exit Sub` skips the reset at the end.
                Me.Cursor = Cursors.Default
                MsgBox("Código no válido", MsgBoxStyle.Exclamation, PrgTitulo)
                Exit Sub
            End If
            SaguComun.ConDTMem.wCon07c.C07Cod = xCod
        End If
        If TxtNam.Text.Length > 0 Then SaguComun.ConDTMem.wCon07c.C07Nom = TxtNam.Text.Trim.ToUpper
        ' `LeeReg` runs with the filters just set, and its result in `Dt07` is what gets bound.
        SaguComun.ConDTMem.wCon07c.LeeReg()
        Mostrar_Datos(SaguComun.ConDTMem.wCon07c.Dt07)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Mostrar_Datos(ByRef pDT As DataTable)

        ' Only the columns defined on the grid are shown; none are added from the table.
        DGCon07a.AutoGenerateColumns = False
        DGCon07a.DataSource = pDT
        LblCanReg.Text = "Registros: " & pDT.Rows.Count


    End Sub
    Private Sub Ver_Uso(ByVal pCod As Integer)
        Dim X As New Ch0701u
        X.MantCh0701u(pCod)

    End Sub

    Private Sub DGCon07a_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGCon07a.CellClick
        If DGCon07a.RowCount > 0 Then
            Dim xColIdx As Integer = e.ColumnIndex
            ' A column index of -1 is the row header, and a row index of -1 a column header; neither
            ' does anything here.
            If xColIdx >= 0 AndAlso e.RowIndex >= 0 Then
                Dim ColName As String = DGCon07a.Columns(xColIdx).Name.Trim.ToUpper

                Select Case ColName
                    Case "BTNSEL"
                        RetornoCh0706a = New RetornoCh0706a
                        RetornoCh0706a.C07Cod = DGCon07a.CurrentRow.Cells("C07COD").Value
                        RetornoCh0706a.C07Nom = DGCon07a.CurrentRow.Cells("C07NOM").Value
                        ' Closing ends `ShowDialog`, so `ConCh0706a` returns with the selection
                        ' set.
                        Me.Close()
                        Exit Sub

                    Case "BTNVER"
                        Ver_Uso(DGCon07a.CurrentRow.Cells("C07COD").Value)
                    Case Else
                End Select
            Else
            End If
        Else
        End If

    End Sub

    Private Sub TxtCod_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCod.KeyPress
        BtnBuscar.Visible = True
        Dim KeyAscii As Char = e.KeyChar
        ' Only digits and Backspace reach the box, and every other key is discarded.
        If (KeyAscii >= "0"c AndAlso KeyAscii <= "9"c) = True Or KeyAscii = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtNam.Text.Length > 0 Then TxtNam.Text = ""
    End Sub

    Private Sub TxtNam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNam.KeyPress
        BtnBuscar.Visible = True
        If TxtCod.Text.Length > 0 Then
            TxtCod.Text = ""
        End If
    End Sub

    Private Sub BtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuscar.Click
        Buscadatos()
        ' The button stays hidden until the next keystroke in a filter box shows it again.
        BtnBuscar.Visible = False
    End Sub
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class

Public Class RetornoCh0706a
    Public C07Cod As Integer
    Public C07Nom As String
End Class
