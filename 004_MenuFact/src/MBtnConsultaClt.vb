' Presents a modal client consultation menu whose two drop-down lists each open another screen. A
' handler takes the two-character code at the start of the chosen entry and runs the matching
' screen. While that screen runs, this form stays hidden; afterwards it reappears centered and on
' top. The title gets the operator's name and level on opening.
Imports HsUtil.HsUtiles
Imports SaguFact.SegSagu.Wp03a
Imports SaguFact.FacCnAdo
Imports SaguFact.FacCnVB
Imports SaguFact.FacDTMem
Imports System.Data.SqlClient
Imports SaguFact.In02c

Public Class MBtnConsultaClt

    Dim strTabla, strCampos, strFiltro, strOrden, strValores As String
    Dim wStr As String
    Dim PrgTitulo As String = Me.Name & " - Consulta CLIENTES "
    Dim TxtError As String = ""
    Dim HayError, In49 As Boolean
    Dim FechaHoy As Date
    Public Function MenuBtnConsultaClt() As String
        Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ",  Nivel: " & SaguFact.SegSagu.Wp03a.P03aNIV
        ' Setting both lists to the header fires their change handlers before the dialog shows.
        ' The header's leading spaces match no case, so nothing opens.
        CBoxDir.SelectedIndex = 0
        CBoxVta.SelectedIndex = 0

        Me.ShowDialog()
        Return "Ok"
    End Function

    Private Sub MenuRegreso()
        Me.Visible = True
        CenterToScreen()
        TopMost = True
    End Sub

    Private Sub MenuCC0106()
        Dim Mnu As New CC0106b
        Me.Visible = False
        Mnu.FactCC0106b(" ")
        MenuRegreso()
    End Sub

    Private Sub MenuCC0406()
        Dim Mnu As New CC0406a
        Me.Visible = False
        Mnu.ConsultaClt04()
        MenuRegreso()
    End Sub

    Private Sub MenuIn3407a()
        Dim Mnu As New In3407a
        Me.Visible = False
        Mnu.PrgIn3407axx()
        MenuRegreso()
    End Sub

    Private Sub MenuIn3407b()
        Dim Mnu As New In3407b
        Me.Visible = False
        ' Passes fields of the shared in-memory records, with the same I00Hoy value as both date
        ' arguments. wwD01 is filled by CargarDiv when MBtnConsulta opens, and these records must
        ' be loaded before this call.
        Mnu.PrgIn3407bxx(0, SaguFact.FacDTMem.ww02a.I02Age, SaguFact.FacDTMem.wwD01.D01Nro, 0, SaguFact.FacDTMem.ww00a.I00Hoy, SaguFact.FacDTMem.ww00a.I00Hoy)
        MenuRegreso()
    End Sub

    Private Sub CBoxDir_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBoxDir.SelectedIndexChanged
        ' The first two characters are the option code; the header starts with spaces and opens
        ' nothing. The list goes back to the header, so the same entry can be picked again.
        wStr = CBoxDir.SelectedItem.substring(0, 2)
        Select Case wStr
            Case "01" : MenuCC0106()
            Case "02" : MenuCC0406()
        End Select
        If CBoxDir.SelectedIndex <> 0 Then CBoxDir.SelectedIndex = 0
    End Sub

    Private Sub CBoxVta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBoxVta.SelectedIndexChanged
        wStr = CBoxVta.SelectedItem.substring(0, 2)
        Select Case wStr
            Case "01" : MenuIn3407a()
            Case "02" : MenuIn3407b()

        End Select
        ' Resetting to 0 fires this handler again. The header code matches no case, so that second
        ' pass opens nothing and ends without another reset.
        If CBoxVta.SelectedIndex <> 0 Then CBoxVta.SelectedIndex = 0
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
