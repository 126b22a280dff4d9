' Shows a modal consultation menu and appends the operator's name and level to the window title.
' Before showing, it loads the shared division data if it is not yet loaded. The product button
' hides this form while the product menu runs, then shows it again.
Imports SaguFact.FacDTMem

Public Class MBtnConsulta

    Dim strTabla, strCampos, strFiltro, strOrden, strValores As String
    Dim PrgTitulo As String = Me.Name & ": Control de Inventario y Facturacion (Consultas)"
    Dim TxtError As String = ""
    Dim HayError, In49 As Boolean

    Public Function MenuBtnConsulta() As String
        Text = Text & ", Operador: " & Trim(SaguFact.SegSagu.Wp03a.P03aNombre) & ",  Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV.ToString
        If FacDTMem.wwD01 Is Nothing Then
            FacDTMem.CargarDiv()
        End If
        Me.ShowDialog()
        Return "Ok"
    End Function

    Private Sub MenuRegreso()
        Me.Visible = True
        CenterToScreen()
        TopMost = True
    End Sub

    Private Sub BtnPrd_Click(sender As Object, e As EventArgs) Handles BtnPrd.Click
        ' Operators with a level above 4 get no response.
        If SaguFact.SegSagu.Wp03a.P03aNIV > 4 Then Exit Sub
        Dim Mnu As New MBtnConsultaPrd
        Me.Visible = False
        Mnu.MenuBtnConsultaPrd()
        MenuRegreso()
    End Sub

End Class
