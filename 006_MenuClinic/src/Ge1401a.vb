' Dialog that lists, adds and deletes the email entries belonging to one record passed in by the
' caller. PrgGe1401a takes that record, fills the grid through UbicaEmail and then shows itself
' modally. Validate and Insert both run ValidaTodo, which copies the controls into wg14 and
' reveals Insert only when every check passes. Clicking a grid row loads that row into wg14 and
' reveals Delete. Insert and delete act on whatever wg14 last received, from validation or from a
' grid click.
Imports HsConexion.ConexionCommon.Conexion
Imports LanmedexComun.SegLanmedex
Imports HsUtilitarios.ControlesWinForm.Controles

Public Class Ge1401a

    ' Descripcion: Administracion: Mails
    ' Tablas:      G14 

    #Region " Declaraciones"
    Dim wg11 As ClGes11 = Nothing
    Dim wg14 As ClGes14 = Nothing

    Dim PrgTitulo As String = " - Emails "

    Dim HayError As Boolean
    Dim TxtError As String
#End Region

    ''' <summary>
    ''' Returns "Ok" only after the modal dialog closes, whatever the user did in it.
    ''' </summary>
    Public Function PrgGe1401a(ByRef pwg11 As ClGes11) As String

        Me.Text = Me.Name & ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV & "      ( Powered by: ExampleSoft.example )"
        PrgTitulo = Me.Name & PrgTitulo
        wg11 = pwg11
        TxtG11COD.Text = wg11.G11Cod
        TxtG11NAME.Text = wg11.G11Nam.Trim + " " + wg11.G11Ape.Trim
        ' Index 0 matches the type code "P" in MostrarEMail; any other code maps to index 1.
        BoxG14Que.SelectedIndex = 0
        UbicaEmail()
        BtnEliminar.Visible = False
        BtnInsertar.Visible = False
        ShowDialog()
        Return "Ok"

    End Function

    ''' <summary>
    ''' Creates a new wg14 each time, so values set earlier are dropped. It is called again after
    ''' every insert or delete to reload the grid.
    ''' </summary>
    Private Sub UbicaEmail()
        wg14 = New ClGes14
        wg14.G14Cod = wg11.G11Cod
        wg14.LeeReg()
        DGMail.AutoGenerateColumns = False
        DGMail.DataSource = wg14.Dt14
    End Sub

    ''' <summary>
    ''' Both buttons are hidden first, so a failed check leaves no action open. Each later check
    ''' runs only while HayError is still False.
    ''' </summary>
    Private Sub ValidaTodo()
        BtnEliminar.Visible = False
        BtnInsertar.Visible = False
        TxtError = ""
        HayError = False

        Me.Cursor = Cursors.WaitCursor

        If HayError = False Then ValidaTipo()
        If HayError = False Then ValidaEmail()

        Me.Cursor = Cursors.Default

        MostrarError()
    End Sub

    Private Sub MostrarError()

        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        ' The message is cleared once it is shown, so the next validation starts with an empty
        ' text.
        TxtError = ""

    End Sub

    Private Sub MostrarEMail()
        If wg14.G14QUE = "P" Then
            BoxG14Que.SelectedIndex = 0
        Else
            BoxG14Que.SelectedIndex = 1
        End If
        TxtG14Mail.Text = wg14.G14Mail
        TxtG14Doma.Text = wg14.G14Doma
        ' Stored domains carry the prefix that ValidaEmail adds, so a leading @ is removed here
        ' before the domain is shown for editing.
        If wg14.G14Doma.Substring(0, 1) = "@" Then
            TxtG14Doma.Text = TxtG14Doma.Text.Remove(0, 1)
        End If
    End Sub

    Private Sub ValidaTipo()
        ' The first character of the selected item's text becomes the type code.
        wg14.G14QUE = BoxG14Que.SelectedItem.substring(0, 1)
    End Sub

    Private Sub ValidaEmail()

        wg14.G14Mail = TxtG14Mail.Text.Trim
        wg14.G14Doma = TxtG14Doma.Text.Trim

        If wg14.G14Mail.Length < 1 Then
            TxtError = "Write the Email please"
            HayError = True
            TxtG14Mail.Focus()
        Else
            If wg14.G14Doma.Length < 1 Then
                TxtError = "Write the Domain please"
                HayError = True
                TxtG14Doma.Focus()
            Else
                ' If the user typed "@example.org", the @ is removed from the box and an error is
                ' raised, so pressing Validate again passes.
                If wg14.G14Doma.Substring(0, 1) = "@" Then
                    TxtG14Doma.Text = TxtG14Doma.Text.Remove(0, 1)
                    TxtError = "Write the Domain. Don't put the @"
                    HayError = True
                    TxtG14Doma.Focus()
                Else
                    ' The domain is stored with TxtArroba's text in front, which MostrarEMail
                    ' later strips.
                    wg14.G14Doma = TxtArroba.Text + wg14.G14Doma
                End If
            End If
        End If
        If HayError = False Then BtnInsertar.Visible = True
    End Sub

    Private Sub BtnInsertar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnInsertar.Click

        ValidaTodo()
        If HayError = False Then
            ' Looks for a duplicate in the loaded table, using the fields ValidaTodo has just set.
            wg14.BuscarEnDt()
            If wg14.Existe Then
                TxtError = "E-Mail Doubled"
                HayError = True
                MostrarError()
            Else
                wg14.GrabaReg()
                TxtG14Mail.Text = ""
                TxtG14Doma.Text = ""
                TxtG14Mail.Focus()
                UbicaEmail()
                BtnEliminar.Visible = False
                BtnInsertar.Visible = False
            End If
        End If

    End Sub

    Private Sub BtnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        Me.Cursor = Cursors.WaitCursor
        ' Deletes the row last loaded by DgMail_Click. The filter is cleared before EliminarReg
        ' runs.
        wg14.BuscarEnDt()
        If wg14.Existe Then
            wg14.strFiltro = ""
            wg14.EliminarReg()
            UbicaEmail()
            BtnEliminar.Visible = False
            BtnInsertar.Visible = False
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnValidar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnValidar.Click
        ValidaTodo()
    End Sub

    Private Sub DgMail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGMail.Click
        If DGMail.Rows.Count > 0 Then
            ' These cell names must match the grid's column names, because AutoGenerateColumns is
            ' off.
            wg14.G14QUE = DGMail.CurrentRow.Cells("G14Que").Value
            wg14.G14Mail = DGMail.CurrentRow.Cells("G14Mail").Value
            wg14.G14Doma = DGMail.CurrentRow.Cells("G14Doma").Value
            MostrarEMail()
            BtnEliminar.Visible = True
            BtnInsertar.Visible = False
        End If
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
