' Shows the clCon31 records for the company loaded in ConDTMem as a modal picker. ContCh3106a sets
' the title and grid, then waits in ShowDialog. Afterwards the caller reads RetornoCh3106a, which
' stays Nothing unless a row was double-clicked. The grid's button columns copy the clicked row's
' keys into pw31 and open the detail or movement form on top, without closing this one.
Imports LanmedexComun

Public Class Ch3106a
    Public RetornoCh3106a As RetornoCh3106a = Nothing
    Dim ww31 As New clCon31, pw31 As New clCon31
    ''' <summary>
    ''' Always returns "Ok", so the caller must take the selection from RetornoCh3106a, not from the
    ''' return value.
    ''' </summary>
    Public Function ContCh3106a() As String
        Me.Text = Me.Name & ", Operador: " & SegSagu.Wp03a.P03aNombre & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        TxtCia.Text = ConDTMem.wCon01c.C01Cia & "-" & ConDTMem.wCon01c.C01Nom
        LeeCtas()
        ShowDialog()
        Return "Ok"
    End Function

    Private Sub LeeCtas()
        ww31 = New clCon31
        ww31.C31Cia = ConDTMem.wCon01c.C01Cia
        ww31.LeeReg()
        ' The columns are defined in the designer. Turning off auto-generation stops the grid from
        ' adding one column per column of Dt31.
        DgCon31.AutoGenerateColumns = False
        DgCon31.DataSource = ww31.Dt31
    End Sub
    Private Sub VerDetalle()
        Dim Qf6001 As New Ch3105a
        Qf6001.ContCh3105a(pw31)
    End Sub
    Private Sub VerMov()
        ' The movement form opens only when UbicarEnDt finds a row for the keys set in pw31.
        pw31.UbicarEnDt()
        If pw31.Existe Then
            Dim Qf6001A As New Ch3206a
            Qf6001A.ContCh3206a(ww31)
        End If
    End Sub
    ''' <summary>
    ''' The form closes even with an empty grid, and then RetornoCh3106a keeps whatever value it
    ''' already had.
    ''' </summary>
    Private Sub DgCon31_DoubleClick(sender As Object, e As EventArgs) Handles DgCon31.DoubleClick
        If DgCon31.RowCount > 0 Then
            If DgCon31.CurrentRow.Index >= 0 Then
                RetornoCh3106a = New RetornoCh3106a
                RetornoCh3106a.C31Cia = ConDTMem.wCon01c.C01Cia
                RetornoCh3106a.C31Bco = DgCon31.CurrentRow.DataBoundItem("C31Bco")
                RetornoCh3106a.C31Cta = DgCon31.CurrentRow.DataBoundItem("C31Cta")
            End If
        End If
        Me.Close()
    End Sub

    Private Sub DgCon31_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon31.CellClick
        If DgCon31.RowCount > 0 Then
            If DgCon31.CurrentRow.Index >= 0 AndAlso e.RowIndex >= 0 Then
                ' The clicked column's DataPropertyName tells which button column was hit.
                If DgCon31.Columns(DgCon31.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                    pw31 = ww31
                    pw31.C31Cia = DgCon31.CurrentRow.Cells("C31CIA").Value
                    pw31.C31Bco = DgCon31.CurrentRow.Cells("C31BCO").Value
                    pw31.C31Cta = DgCon31.CurrentRow.Cells("C31CTA").Value
                    VerDetalle()
                End If
                If DgCon31.Columns(DgCon31.CurrentCell.ColumnIndex).DataPropertyName = "BtnMov" Then
                    pw31 = ww31
                    pw31.C31Cia = DgCon31.CurrentRow.Cells("C31CIA").Value
                    pw31.C31Bco = DgCon31.CurrentRow.Cells("C31BCO").Value
                    pw31.C31Cta = DgCon31.CurrentRow.Cells("C31CTA").Value
                    VerMov()
                End If
            End If
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


End Class
''' <summary>
''' Holds the keys of the chosen row, handed back to whoever called ContCh3106a.
''' </summary>
Public Class RetornoCh3106a
    Public C31Cia As Integer
    Public C31Bco As Integer
    Public C31Cta As Integer
End Class
