''' <summary>
''' Shows, in a modal window, the session rows that clPar04a.LeeReg loads into its Dt table, with
''' their count, and lets an operator of level 1 or lower delete one after a Yes/No prompt.
''' SegPa0406a is the entry point: it sets up security, title and button, loads data, then opens the
''' dialog. Each reload replaces wP04a and rebinds the grid. RetornoPa0306a only holds two strings.
''' </summary>
Public Class RetornoPa0306a
    Public P03aSyS As String
    Public P03aUser As String
End Class
Public Class Pa0406a
    Private PrgTitulo As String = "Users Connected to the System"
    Private TxtError As String
    Private wResp As DialogResult
    Public wP04a As clPar04a = Nothing

    ''' <summary>
    ''' pSeg must be supplied when no shared security object is set yet, since the title line reads
    ''' it.
    ''' </summary>
    Public Sub SegPa0406a(Optional ByRef pSeg As LanmedexSys = Nothing)
        If LanmedexComun.SegLanmedex Is Nothing Then
            LanmedexComun.SegLanmedex = pSeg
        End If
        Me.Text = Me.Name & ", Operator: " & LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim & ", Sec. Level: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV & "      ( Powered by: LanmedexSoftware.example )"
        ' Example: level 2 hides the delete button; levels 1 and below keep it.
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV > 1 Then
            BtnDel.Visible = False
        End If
        BuscarDatos()
        ShowDialog()
    End Sub
    ''' <summary>
    ''' Each call builds a new clPar04a, so delete uses the latest loaded instance.
    ''' </summary>
    Private Sub BuscarDatos()
        wP04a = New clPar04a
        wP04a.LeeReg()
        DGPar04a.AutoGenerateColumns = False
        DGPar04a.DataSource = wP04a.Dt
        LblCan.Text = "Connected" & vbCrLf & wP04a.Dt.Rows.Count
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        BuscarDatos()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


    Private Sub DGPar04a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGPar04a.CellClick
        If DGPar04a.RowCount <= 0 Then Exit Sub
        ' Header clicks give index -1 and are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If DGPar04a.Columns(e.ColumnIndex).DataPropertyName = "BtnDel" Then
            TxtError = "Are you sure ?"
            wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If wResp = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' The clicked row's key fields are copied into wP04a before EliminaReg; the reload
            ' then refreshes grid and count.
            wP04a.P04SYS = DGPar04a.CurrentRow.Cells("P04Sys").Value
            wP04a.P04User = DGPar04a.CurrentRow.Cells("P04User").Value
            wP04a.P04Prog = DGPar04a.CurrentRow.Cells("P04Prog").Value
            wP04a.P04FechE = DGPar04a.CurrentRow.Cells("P04FechE").Value
            wP04a.P04HoraE = DGPar04a.CurrentRow.Cells("P04HoraE").Value
            wP04a.P04PC = DGPar04a.CurrentRow.Cells("P04PC").Value
            wP04a.P04IP = DGPar04a.CurrentRow.Cells("P04IP").Value
            wP04a.EliminaReg()
            BuscarDatos()
            Exit Sub
        End If

    End Sub


End Class
