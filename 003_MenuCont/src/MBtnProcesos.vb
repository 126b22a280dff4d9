''' <summary>
''' Modal menu titled with the user's name and level; each button hides it, runs one process's Cont
''' method, and shows it again when that returns.
''' </summary>
Public Class MBtnProcesos
    Public Function ContBtnProcesos() As String
        ' Appends to the current title, so repeated calls on one instance repeat the suffix.
        Me.Text = Me.Text & " " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " _
            & SaguComun.SegSagu.Wp03a.P03aNIV
        Me.ShowDialog()
        ' Returns "Ok" however the dialog was closed.
        Return "Ok"
    End Function

    Private Sub Llamada()
        Me.Visible = False
    End Sub
    Private Sub Regreso()
        Me.Visible = True
    End Sub

    Private Sub BtnCh1401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCh1401.Click
        ' Stays hidden until the process call returns, then Regreso restores it.
        Llamada()
        Dim ProcesoCh1401 As Ch1401 = New Ch1401
        ProcesoCh1401.ContCh1401()
        Regreso()
    End Sub

    Private Sub BtnCH1601_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCH1601.Click
        Llamada()
        Dim ProcesoCh1601 As Ch1601 = New Ch1601
        ProcesoCh1601.ContCh1601()
        Regreso()
    End Sub

    Private Sub BtnCH1403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCH1403.Click
        Llamada()
        Dim ProcesoCh1403 As Ch1403 = New Ch1403
        ProcesoCh1403.ContCh1403()
        Regreso()
    End Sub
End Class
