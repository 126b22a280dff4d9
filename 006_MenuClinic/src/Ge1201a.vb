' Shows a modal dialog that lists, adds and deletes addresses for one record, keyed by the code
' taken from a ClGes11 object. PrgGe1201a fills the header, loads the address rows through a
' ClGes12 object into the grid, then blocks until the form closes. ValidaTodo copies the text
' boxes into wg12 and reports problems through the shared HayError and TxtError fields, which
' MostrarError displays. Insert appears only after a validation passes, and clicking a grid row
' loads that address and shows Delete instead. After an insert or a delete, UbicaAdress builds a
' new wg12 and rebinds the grid.
Imports LanmedexComun

Public Class Ge1201a
    Dim wg11 As ClGes11 = Nothing
    Dim wg12 As ClGes12 = Nothing
    Dim PrgTitulo As String = " - Adress "
    Dim HayError As Boolean
    Dim TxtError As String
    Public Function PrgGe1201a(ByRef pwg11 As ClGes11) As String
        Me.Text = Me.Name & ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim() & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV & "      ( Powered by: vendor.example )"
        PrgTitulo = Me.Name & PrgTitulo
        wg11 = pwg11
        TxtG11COD.Text = wg11.G11Cod
        TxtG11NAME.Text = wg11.G11Nam.Trim() & " " & wg11.G11Ape.Trim()
        BoxG12Que.SelectedIndex = 0
        Call UbicaAdress()
        BtnEliminar.Visible = False
        ' ShowDialog blocks until the form closes, and "Ok" is returned however it was closed.
        Me.ShowDialog()
        Return "Ok"
    End Function
    Private Sub UbicaAdress()
        ' A new ClGes12 replaces the old one, so any field values set on the previous wg12 are
        ' dropped; only the code is carried over.
        wg12 = New ClGes12
        wg12.G12Cod = wg11.G11Cod
        wg12.LeeReg()
        DGAdress.AutoGenerateColumns = False
        DGAdress.DataSource = wg12.Dt12

    End Sub

    Private Sub ValidaTodo()
        BtnEliminar.Visible = False
        BtnInsertar.Visible = False
        TxtError = ""
        HayError = False
        ' Each check runs only while no earlier one has failed.
        Me.Cursor = Cursors.WaitCursor

        If Not HayError Then Call ValidaTipo()
        If Not HayError Then Call ValidaAdress()
        Me.Cursor = Cursors.Default
        Call MostrarError()
    End Sub
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        ' The message is cleared after display, so the next run starts with an empty message.
        TxtError = ""
    End Sub
    Private Sub MostrarAdress()
        ' The codes H, W and O map to combo indexes 0, 1 and 2, and any other code falls to index
        ' 2.
        If wg12.G12QUE = "H" Then
            BoxG12Que.SelectedIndex = 0
        ElseIf wg12.G12QUE = "W" Then
            BoxG12Que.SelectedIndex = 1
        ElseIf wg12.G12QUE = "O" Then
            BoxG12Que.SelectedIndex = 2
        Else
            BoxG12Que.SelectedIndex = 2
        End If
        TxtG12Dir.Text = wg12.G12DIR
        TxtG12Apt.Text = wg12.G12APT
        TxtG12Ciu.Text = wg12.G12CIU
        TxtG12Edo.Text = wg12.G12EDO
        TxtG12Zip.Text = wg12.G12ZIP
        TxtG12Pais.Text = wg12.G12Pais
    End Sub

    Private Sub ValidaTipo()
        ' The type code is the first character of the selected combo item; an item whose text
        ' starts with "W" gives "W".
        wg12.G12QUE = BoxG12Que.SelectedItem.substring(0, 1)
        TxtG12Que.Text = wg12.G12QUE
    End Sub
    Private Sub ValidaAdress()
        wg12.G12QUE = TxtG12Que.Text
        wg12.G12DIR = TxtG12Dir.Text.Trim().ToUpper
        wg12.G12APT = TxtG12Apt.Text.Trim().ToUpper
        wg12.G12CIU = TxtG12Ciu.Text.Trim().ToUpper
        wg12.G12EDO = TxtG12Edo.Text.Trim().ToUpper
        wg12.G12ZIP = TxtG12Zip.Text.Trim()

        ' All four checks run, so when several fields are empty the message and the focus come
        ' from the last failing check, for example Zip over City.
        If wg12.G12DIR.Length < 1 Then
            TxtError = "Write the Adress"
            HayError = True
            TxtG12Dir.Focus()
        End If

        If wg12.G12CIU.Length < 1 Then
            TxtError = "Write the City Name"
            HayError = True
            TxtG12Ciu.Focus()
        End If


        If wg12.G12EDO.Length < 1 Then
            TxtError = "Write the State Please"
            HayError = True
            TxtG12Edo.Focus()
        End If

        If wg12.G12ZIP.Length < 1 Then
            TxtError = "Write the Zip Code"
            HayError = True
            TxtG12Zip.Focus()
        End If

        ' Insert is shown only here, after a fully passing validation.
        If HayError = False Then
            BtnInsertar.Visible = True
        End If

    End Sub

   
    Private Sub BoxG12Que_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxG12Que.SelectedIndexChanged
        TxtG12Que.Text = BoxG12Que.SelectedItem.substring(0, 1)
    End Sub

    Private Sub SoloNumeros_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtG12Zip.KeyPress
        Dim Key As Integer
        Key = AscW((e.KeyChar))
        ' Backspace passes; all other non-numeric keys are discarded.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or Key = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub BtnInsertar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnInsertar.Click
        Call ValidaTodo()
        ' When BuscarEnDt sets Existe, the address is rejected as doubled and Insert stays hidden
        ' until the next successful validation.
        If Not HayError Then
            wg12.BuscarEnDt()
            If wg12.Existe Then
                TxtError = "Adress Doubled"
                HayError = True
                BtnInsertar.Visible = False
                Call MostrarError()
            Else
                wg12.GrabaReg()
                TxtG12Dir.Text = ""
                TxtG12Apt.Text = ""
                TxtG12Ciu.Text = ""
                TxtG12Dir.Focus()
                ' The grid is reloaded with a fresh wg12, so the next insert starts from an object
                ' carrying only the code.
                UbicaAdress()
                BtnEliminar.Visible = False
                TxtG12Dir.Text = ""
                TxtG12Apt.Text = ""
                TxtG12Ciu.Text = ""
            End If
        End If
    End Sub

    Private Sub BtnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        Me.Cursor = Cursors.WaitCursor
        wg12.BuscarEnDt()
        ' Deletion happens only when BuscarEnDt reports a match for the address currently held in
        ' wg12.
        If wg12.Existe Then
            wg12.strFiltro = ""
            wg12.EliminarReg()
            UbicaAdress()
            BtnEliminar.Visible = False
            BtnInsertar.Visible = False
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnValidar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValidar.Click
        Call ValidaTodo()
    End Sub

    Private Sub DgAdress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGAdress.Click
        If DGAdress.Rows.Count > 0 Then
            ' Only the type, first address line and city are copied from the row before
            ' BuscarEnDt. The other fields shown by MostrarAdress come from wg12 as it stands
            ' after that call.
            wg12.G12QUE = DGAdress.CurrentRow.Cells("G12Que").Value
            wg12.G12DIR = DGAdress.CurrentRow.Cells("G12Di1").Value
            wg12.G12CIU = DGAdress.CurrentRow.Cells("G12Ciu").Value
            wg12.BuscarEnDt()
            Call MostrarAdress()
            BtnEliminar.Visible = True
            BtnInsertar.Visible = False
        End If
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
