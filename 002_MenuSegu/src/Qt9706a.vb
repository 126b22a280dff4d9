' Shows a modal dialog that unlocks a grid of records with a password, loads the rows for the
' system initials and returns the chosen row's system value to the caller. SeguQt9706a sets the
' title and the system box, then blocks in ShowDialog. Enter runs the validation, which binds the
' grid from a clQ97Lic query when the password passes. Clicking a select-button cell sets
' RetornoQt9706a and closes the form. The validators and Mostrar_Error share HayError and
' TxtError.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Windows.Forms
Imports System.ComponentModel

Public Class Qt9706a

    ''' <summary>
    ''' Stays Nothing unless a row is selected, so after ShowDialog returns the caller can tell a
    ''' selection from a plain close.
    ''' </summary>
    Public RetornoQt9706a As RetornoQt9706a = Nothing
    Dim wwQt97 As clQ97Lic = Nothing

    Dim TxtError As String
    Dim PrgTitulo As String = "Sequrity Parameters"
    Dim HayError As Boolean

    Public Sub SeguQt9706a(ByVal paSys As String)
        Me.Text = Me.Text & ",  Operator: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Level: " & SaguComun.SegSagu.Wp03a.P03aNIV.ToString
        Me.TxtSys.Text = paSys.Trim
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' The grid loads only when the password check adds no error, and any collected messages are
    ''' shown once at the end.
    ''' </summary>
    Private Sub Valida_Todo()
        HayError = False
        Valida_Passw()
        If HayError = False Then
            ArmaDT()
        End If
        Mostrar_Error()
    End Sub

    Private Sub Mostrar_Error()
        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' Cleared on every call so that messages don't build up across clicks.
        TxtError = ""
    End Sub


    Private Sub Valida_Passw()
        ' After a correct password the box is made read-only, so later Enter clicks skip the check
        ' and only reload the grid.
        If TxtPassw.ReadOnly = True Then
        Else
            TxtPassw.Text = TxtPassw.Text.Trim
            If TxtPassw.Text.Length < 1 Then
                HayError = True
                TxtError += "Missing Password" & vbCrLf
            Else
                If TxtPassw.Text <> "wjmdhg21" Then
                    HayError = True
                    TxtError += "Wrong Password" & vbCrLf
                Else
                    TxtPassw.ReadOnly = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only normalizes the entry and reports when it is empty, so " ab " becomes "AB".
    ''' </summary>
    Private Sub Valida_Sys()
        HayError = False
        TxtSys.Text = TxtSys.Text.Trim.ToUpper
        If TxtSys.Text.Length < 1 Then
            HayError = True
            TxtError += "You MUST enter the initials of the system to be added" & vbCrLf
            Mostrar_Error()
            Exit Sub
        End If
    End Sub


    Private Sub ArmaDT()
        wwQt97 = New clQ97Lic
        wwQt97.U97Sys = TxtSys.Text
        wwQt97.LeeReg()
        ' Turned off so the grid shows only its designer columns, which the cell-click handler
        ' finds by name.
        DG97Lic.AutoGenerateColumns = False
        DG97Lic.DataSource = wwQt97.Dt
    End Sub

    Private Sub DGPar03a_DoubleClick(sender As Object, e As EventArgs) Handles DG97Lic.DoubleClick
        If DG97Lic.RowCount <= 0 Then Exit Sub
    End Sub

    Private Sub DG97Lic_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG97Lic.CellClick

        If DG97Lic.RowCount < 1 Then Exit Sub
        ' Clicks on header cells give a negative e.RowIndex and are ignored here.
        If DG97Lic.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
        Dim NumCampo As Integer = e.ColumnIndex
        If NumCampo < 0 Then Exit Sub

        Dim NomCampo As String = DG97Lic.Columns(NumCampo).Name.Trim.ToUpper
        Dim I97Sys As String = DG97Lic.CurrentRow.Cells("U97Sys").Value.ToString

        ' The delete and modify columns return at once, so only the select column produces a
        ' result.
        If NomCampo = "BTNDEL" Then
            Exit Sub
        ElseIf NomCampo = "BTNMOD" Then
            Exit Sub
        ElseIf NomCampo = "BTNSEL" Then
            RetornoQt9706a = New RetornoQt9706a
            RetornoQt9706a.U97Sys = I97Sys
            Me.Close()
        Else
        End If
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Valida_Sys()
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
