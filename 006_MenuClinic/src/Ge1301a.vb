' A modal Windows Forms dialog that lists, adds and removes the phone numbers of one ClGes11
' record. PrgGe1301a receives that record, fills the header boxes, loads the grid through
' UbicaPhones and then blocks in ShowDialog until the user closes the form. A single ClGes13
' object in wg13 is shared by every handler: grid clicks copy a row into it, validation copies the
' text boxes into it, and insert or delete act on whatever it holds. Errors travel through the
' HayError and TxtError pair, which MostrarError displays and then clears.
Imports HSC_DAL

Public Class Ge1301a
    Private wg11 As ClGes11 = Nothing
    Private wg13 As ClGes13 = Nothing
    Private PrgTitulo As String = " - Phones "
    Private HayError As Boolean
    Private TxtError As String
    ''' <summary>
    ''' Returns "Ok" only after the dialog closes, whatever the user did in it.
    ''' </summary>
    Public Function PrgGe1301a(ByRef pwg11 As ClGes11) As String
        Me.Text = Me.Name & ", Operador: " & LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & LanmedexComun.SegLanmedex.Wp03a.P03aNIV & "      ( Powered by: LanmedexSoftware.example )"
        PrgTitulo = Me.Name & PrgTitulo
        wg11 = pwg11
        TxtG11COD.Text = wg11.G11Cod
        TxtG11NAME.Text = wg11.G11Nam.Trim & " " & wg11.G11Ape.Trim
        ' Selecting the first type entry up front means ValidaTipo never reads an empty
        ' SelectedItem.
        BoxG13Que.SelectedIndex = 0
        UbicaPhones()
        BtnEliminar.Visible = False
        Me.ShowDialog()
        Return "Ok"
    End Function
    Private Sub UbicaPhones()
        ' A fresh ClGes13 replaces the old one, so any values copied from a row or the text boxes
        ' are dropped on each reload. The grid uses designer-defined columns because
        ' AutoGenerateColumns is off.
        wg13 = New ClGes13
        wg13.G13Cod = wg11.G11Cod
        wg13.LeeReg()
        Me.DGPhones.AutoGenerateColumns = False
        Me.DGPhones.DataSource = wg13.Dt13
    End Sub
    Private Sub ValidaTodo()
        ' Both buttons are hidden first, so Insert reappears only when ValidaPhone passes. Each
        ' later check runs only if no earlier one failed.
        BtnEliminar.Visible = False
        BtnInsertar.Visible = False
        TxtError = ""
        HayError = False
        Me.Cursor = Cursors.WaitCursor
        If HayError = False Then ValidaTipo()
        If HayError = False Then ValidaPhone()
        Me.Cursor = Cursors.Default
        MostrarError()
    End Sub
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError = True Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        TxtError = ""
    End Sub
    Private Sub MostrarPhones()
        ' Maps the stored type letter to a combo index, and any letter other than C, H or W falls
        ' to index 3. ValidaTipo reverses this by taking the first character of the selected item.
        If wg13.G13QUE = "C" Then
            BoxG13Que.SelectedIndex = 0
        ElseIf wg13.G13QUE = "H" Then
            BoxG13Que.SelectedIndex = 1
        ElseIf wg13.G13QUE = "W" Then
            BoxG13Que.SelectedIndex = 2
        Else
            BoxG13Que.SelectedIndex = 3
        End If
        TxtG13Coun.Text = wg13.G13Coun
        TxtG13Area.Text = wg13.G13Area
        TxtG13Numb.Text = wg13.G13Numb
        TxtG13Extc.Text = wg13.G13Extc
    End Sub
    Private Sub ValidaTipo()
        wg13.G13QUE = BoxG13Que.SelectedItem.substring(0, 1)
        ' For types C and H only the text box is cleared here. ValidaPhone then reads that empty
        ' box, so G13Extc ends up empty as well.
        If wg13.G13QUE = "C" Or wg13.G13QUE = "H" Then TxtG13Extc.Text = ""
    End Sub
    Private Sub ValidaPhone()
        wg13.G13Coun = TxtG13Coun.Text.Trim
        wg13.G13Area = TxtG13Area.Text.Trim
        wg13.G13Numb = TxtG13Numb.Text.Trim
        wg13.G13Extc = TxtG13Extc.Text.Trim
        ' An empty country code defaults to "+1", so it never blocks saving.
        If wg13.G13Coun.Length < 1 Then wg13.G13Coun = "+1"
        If wg13.G13Area.Length < 1 Then
            TxtError = "Write the Area Code. Only numbers"
            HayError = True
            TxtG13Area.Focus()
        End If
        ' If both the area and the number are empty, this message overwrites the area message and
        ' focus ends on the number box.
        If wg13.G13Numb.Length < 1 Then
            TxtError = "Write the Phone Number"
            HayError = True
            TxtG13Numb.Focus()
        End If
        If HayError = False Then BtnInsertar.Visible = True
    End Sub
    Private Sub SoloCountry_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtG13Coun.KeyPress

        Dim Caracter As Char = e.KeyChar
        ' The country box accepts digits, Backspace and the plus sign. All other keys are
        ' swallowed.
        If (Caracter >= "0"c AndAlso Caracter <= "9"c) Or Caracter = ControlChars.Back Or Caracter = "+" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Backspace is kept so typed digits can be erased.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtG13Area.KeyPress, TxtG13Numb.KeyPress, TxtG13Extc.KeyPress

        Dim Caracter As Char = e.KeyChar
        If (Caracter >= "0"c AndAlso Caracter <= "9"c) Or Caracter = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs) Handles BtnInsertar.Click
        ' Validation runs again here because the boxes may have changed since Validar was pressed.
        ' Existe, set by BuscarEnDt, decides between reporting a duplicate and saving.
        ValidaTodo()
        If HayError = False Then
            wg13.BuscarEnDt()
            If wg13.Existe = True Then
                TxtError = "Phone Doubled"
                HayError = True
                MostrarError()
            Else
                wg13.GrabaReg()
                ' Only area, number and extension are cleared, while country and type keep their
                ' values.
                TxtG13Area.Text = ""
                TxtG13Numb.Text = ""
                TxtG13Extc.Text = ""
                TxtG13Area.Focus()
                UbicaPhones()
                BtnEliminar.Visible = False
                BtnInsertar.Visible = False
            End If
        End If
    End Sub
    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        Me.Cursor = Cursors.WaitCursor
        ' This button is shown only after a grid click, and ValidaTodo hides it again, so wg13
        ' still holds the clicked row here.
        wg13.BuscarEnDt()
        If wg13.Existe = True Then
            wg13.strFiltro = ""
            wg13.EliminarReg()
            UbicaPhones()
            BtnEliminar.Visible = False
            BtnInsertar.Visible = False
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        ValidaTodo()
    End Sub
    Private Sub DgPhones_Click(sender As Object, e As EventArgs) Handles DGPhones.Click

        If DGPhones.Rows.Count > 0 Then
            wg13.G13QUE = DGPhones.CurrentRow.Cells("G13Que").Value
            wg13.G13Coun = DGPhones.CurrentRow.Cells("G13Coun").Value
            wg13.G13Area = DGPhones.CurrentRow.Cells("G13Area").Value
            wg13.G13Numb = DGPhones.CurrentRow.Cells("G13Numb").Value
            ' The extension comes from the grid column "G13Exte" but is stored in G13Extc.
            wg13.G13Extc = DGPhones.CurrentRow.Cells("G13Exte").Value
            MostrarPhones()
            BtnEliminar.Visible = True
            BtnInsertar.Visible = False
        End If

    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
