Imports SaguComun
Public Class Ch0801m

#Region "Declaro Variables del Formulario"
    Private TxtError As String
    Private HayError As Boolean
#End Region

    Public Sub PrgCh0801()
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        LblCia.Text = ConDTMem.wCon01c.C01Cia & " - " & ConDTMem.wCon01c.C01Nom.Trim
        Buscadatos()
        ShowDialog()
    End Sub

    Private Sub Buscadatos()
        ' Read again each time, so the changes made in CH0801a are shown.
        ConDTMem.CargarCon08a()
        ' Binds the grid to the view built here, and the count below is taken from it.
        ConDTMem.wCon08a.CrearDataView(0)
        DGCon08a.AutoGenerateColumns = False
        DGCon08a.DataSource = ConDTMem.wCon08a.Dw08a
        LblCanReg.Text = "Registros: " & ConDTMem.wCon08a.Dw08a.Rows.Count
    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    Private Sub Mantener(pTip As Integer)
        ' Hidden while CH0801a is open and shown again afterwards. The box is then cleared and the
        ' list reread.
        Me.Visible = False
        Dim wFrm As New CH0801a
        wFrm.PrgCh0801a(pTip)
        Me.Visible = True
        TxtC08Tip.Text = ""
        Buscadatos()
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        HayError = False
        Dim wTip As Integer = 0
        ' An empty box gives 0, which is rejected below.
        If TxtC08Tip.Text.Trim.Length > 0 Then wTip = CInt(TxtC08Tip.Text)
        If wTip < 1 Then
            HayError = True
            TxtError = "Coloque el Numero del TIPO de Comprobante que quiere MODIFICAR o AGREGAR"
            MostrarError()
            TxtC08Tip.Focus()
            Exit Sub
        End If
        ' TxtError is empty at this point, so this clears any earlier message before the editor
        ' opens.
        MostrarError()
        Mantener(wTip)
    End Sub

    Private Sub DGCon08a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCon08a.CellClick
        If DGCon08a.RowCount <= 0 Then Exit Sub
        ' ColumnIndex <= 0 excludes column 0 as well as header clicks.
        If e.RowIndex < 0 OrElse e.ColumnIndex <= 0 Then Exit Sub
        If DGCon08a.Columns(e.ColumnIndex).Name.Trim.ToUpper <> "BTNMOD" Then Exit Sub
        Mantener(CInt(DGCon08a.CurrentRow.Cells("C08Tip").Value))
    End Sub

    Private Sub TxtNumero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtC08Tip.KeyPress
        Dim ch As Char = e.KeyChar
        ' Only digits and Backspace get through; any other key is swallowed.
        If (ch >= "0"c AndAlso ch <= "9"c) = True Or ch = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
