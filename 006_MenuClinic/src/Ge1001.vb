''' <summary>
''' Customer directory dialog. PrgCG1001 refuses operators at level 4 or above, loads the shared
''' customer data if it is missing, fills the grid and shows the form modally. MostrarDirectorio
''' filters wg11's data view by code, first name or last name and binds it to the grid, and the key
''' handlers keep only one filter box filled at a time. The grid buttons and the new-customer button
''' open edit dialogs through wg11, and the error box is driven by setting TxtError and HayError
''' before calling MostrarError.
''' </summary>
Public Class Ge1001
    Private wg11 As ClGes11 = Nothing
    Private PrgTitulo As String = "Customers Information"
    Private TxtError As String
    Private HayError As Boolean = False
    Private EsTeam As Boolean = False
    Private Codigo As Integer = 0
    Public Function PrgCG1001() As String
        Me.Text = Me.Name & ",  Operator: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim() & ", Level: " & SaguComun.SegSagu.Wp03a.P03aNIV
        Me.LblTitulo.Text &= vbCrLf & SaguComun.ClinDTMem.wg01.G01NAM.Trim
        If SaguComun.SegSagu.Wp03a.P03aNIV >= 4 Then
            TxtError = "Your Security Level is not property for this Function"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Return "Error"
        End If
        If SaguComun.ClinDTMem.wg11 Is Nothing Then SaguComun.ClinDTMem.CargarGes11Clientes()
        ' Setting index 0 raises SelectedIndexChanged, which fills TxtG11Tip from the first item
        ' before the grid is built.
        Me.ComboTipoPersona.SelectedIndex = 0
        MostrarDirectorio()
        ' ShowDialog blocks until the form closes, so "Ok" is returned only after the user leaves.
        Me.ShowDialog()
        Return "Ok"
    End Function
    Private Sub MostrarDirectorio()
        If wg11 Is Nothing Then wg11 = New ClGes11
        wg11.G10Sit = ""
        If wg11.Dt11 Is Nothing Then wg11.LeeReg()
        Codigo = 0
        ' Codigo is reset on each call, so an empty or non-numeric code box passes 0 to
        ' CrearDataView.
        If IsNumeric(TxtCod.Text) Then Codigo = CInt(TxtCod.Text)
        If Me.TxtNam.Text.Length > 0 Then Me.TxtNam.Text = Me.TxtNam.Text.Trim
        If Me.TxtApe.Text.Length > 0 Then Me.TxtApe.Text = Me.TxtApe.Text.Trim
        wg11.CrearDataView(Codigo, Me.TxtNam.Text, Me.TxtApe.Text)
        ' Only the columns defined in the designer appear, and the CellClick handler finds the
        ' button columns by their DataPropertyName.
        Me.DGGes11.AutoGenerateColumns = False
        Me.DGGes11.DataSource = wg11.Dv11
    End Sub
    Private Sub MostrarError()
        Me.TxtMsg.Text = TxtError
        If HayError Then
            Me.TxtMsg.BackColor = Color.Maroon
        Else
            Me.TxtMsg.BackColor = LblTitulo.BackColor
        End If
        ' TxtError is emptied once shown, but HayError keeps its value until a caller sets it
        ' again.
        TxtError = ""
    End Sub
    Private Sub ModificarCliente(ByRef pCod As Integer)
        wg11.BuscarEnDt_Codigo(pCod)
        If wg11.Existe = False Then
            HayError = True
            TxtError = wg11.TxtError
            MostrarError()
            Exit Sub
        End If
        Ejecutar_1101a()
    End Sub
    ''' <summary>
    ''' Unlike ModificarCliente, this path does not reload the shared data or rebuild the grid after
    ''' the team dialog closes.
    ''' </summary>
    Private Sub ModificarTeam(ByRef pCod As Integer)
        wg11.BuscarEnDt_Codigo(pCod)
        If wg11.Existe = False Then
            HayError = True
            TxtError = wg11.TxtError
            MostrarError()
            Exit Sub
        End If
        Dim wGe1002a As New Ge1002a
        wGe1002a.PrgGe1002a(wg11.G11Cod)
        HayError = False
        MostrarError()
    End Sub

    Private Sub BtnNewCust_Click(sender As Object, e As EventArgs) Handles BtnNewCust.Click
        If Me.TxtG11Tip.Text.Length < 1 Then
            TxtError = "Select Kind of Customer"
            HayError = True
            MostrarError()
            ComboTipoPersona.Focus()
            Exit Sub
        End If
        ' A fresh ClGes11 gives the new record defaults, and only the type code comes from the
        ' combo.
        wg11 = New ClGes11
        wg11.G11Tip = CInt(TxtG11Tip.Text)
        Ejecutar_1101a()
    End Sub
    Private Sub Ejecutar_1101a()
        Dim Ge1101a As New Ge1101a
        Ge1101a.PrgGe1101a(wg11)
        ' After the edit dialog returns, the shared customers are reloaded and wg11 is replaced,
        ' so the rebuilt view shows the saved changes.
        SaguComun.ClinDTMem.CargarGes11Clientes()
        wg11 = New ClGes11
        MostrarDirectorio()
        TxtError = ""
        HayError = False
        MostrarError()
    End Sub

    Private Sub txtCOD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCod.KeyPress
        Dim Keyascii As Char = e.KeyChar
        ' Digits, backspace and comma are accepted; other keys are dropped.
        If (Keyascii >= "0"c AndAlso Keyascii <= "9"c) Or Keyascii = ControlChars.Back Or Keyascii = "," Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Typing in any filter box clears the other two, so CrearDataView gets a single active
        ' criterion.
        If TxtApe.Text.Length > 0 Then TxtApe.Text = ""
        If TxtNam.Text.Length > 0 Then TxtNam.Text = ""
    End Sub
    Private Sub txtNam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNam.KeyPress
        If TxtApe.Text.Length > 0 Then TxtApe.Text = ""
        If TxtCod.Text.Length > 0 Then TxtCod.Text = ""
    End Sub
    Private Sub txtApe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtApe.KeyPress
        If TxtNam.Text.Length > 0 Then TxtNam.Text = ""
        If TxtCod.Text.Length > 0 Then TxtCod.Text = ""
    End Sub

    Private Sub ComboTipoPersona_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTipoPersona.SelectedIndexChanged
        ' The first character of the item is the customer type code. "*" empties TxtG11Tip, which
        ' makes BtnNewCust_Click refuse to create a customer.
        TxtG11Tip.Text = ComboTipoPersona.SelectedItem.substring(0, 1)
        If TxtG11Tip.Text = "*" Then
            TxtG11Tip.Text = ""
        Else
            HayError = False
            MostrarError()
        End If
    End Sub
    Private Sub DgGes11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGGes11.CellClick
        ' Header clicks have RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim Cod As Integer
        If DGGes11.RowCount > 0 Then
            If DGGes11.CurrentRow.Index >= 0 Then
                ' The clicked column decides the action, and the row's G11Cod cell supplies the
                ' customer code.
                If DGGes11.Columns(DGGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
                    Cod = CInt(DGGes11.CurrentRow.Cells("G11Cod").Value.ToString())
                    ModificarCliente(Cod)
                ElseIf DGGes11.Columns(DGGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnTea" Then
                    Cod = CInt(DGGes11.CurrentRow.Cells("G11Cod").Value.ToString())
                    ModificarTeam(Cod)
                Else 'no hace nada
                End If
            Else

            End If
        Else

        End If
    End Sub


    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        MostrarDirectorio()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
