Imports SaguComun

''' <summary>
''' Windows form for adding, editing or deleting one user record held in w03a, whose SYS and User
''' keys come from the caller. The two related record sets are handled through w03b and w03c.
''' SeguPa0301b fills the form and shows it as a dialog. Edits go through Validar before saving, and
''' deleting removes the related rows before the user row.
''' </summary>
Public Class Pa0301b

    ''' <summary>
    ''' Assigned from the caller's object, so field changes made by the Val methods and the save
    ''' calls act on that same instance.
    ''' </summary>
    Dim w03a As clPar03a
    Dim w03b As New clPar03b
    Dim w03c As New clPar03c
    Dim DT03b As DataTable
    Dim DT03c As DataTable

    ''' <summary>
    ''' Values as loaded, or defaults for a new user. ValClave, ValSit and ValDias compare against
    ''' them to decide whether to reset the day count or restamp dates.
    ''' </summary>
    Dim SavaClave As String
    Dim SavaSit As String
    Dim SavaNiv As Integer
    Dim SavaDias As Integer

    ''' <summary>
    ''' Validation chain state: TxtError keeps the message of the first failing check, and HayError
    ''' stops the later checks.
    ''' </summary>
    Dim TxtError As String
    Dim PrgTitulo As String
    Dim HayError As Boolean
    ''' <summary>
    ''' Must be set before SeguPa0301b runs, because the buttons are hidden only there.
    ''' </summary>
    Public Solo_Ver As Boolean = False

    Dim NoseVE As Boolean = True
    Dim FechaHoy As Date = Date.Now
    Dim FechaWrk As Date = Date.Now
    Dim AreaRetorno As String
    Dim strTabla As String
    Dim strCampos, strFiltro, strOrden, strValores As String

    ''' <summary>
    ''' Entry point. ShowDialog blocks until the form closes. When an existing user has a lower NIV
    ''' number than the operator, the message is shown and the dialog never opens. ValNiv shows that
    ''' a lower number means a higher security level.
    ''' </summary>
    Public Sub SeguPa0301b(ByRef pw03a As clPar03a)

        w03a = pw03a
        PrgTitulo = Name & "- Usuarios. Mantenimiento"

        Text = Text + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + SegSagu.Wp03a.P03aNIV.ToString

        If Solo_Ver = True Then
            BtnAddMod.Visible = False
            BtnEliminar.Visible = False
        End If

        If SegSagu.Wp03a.P03aNIV > 0 Then
            BtnVer.Visible = False
        End If

        ' Replaces the local clock value with the date from Conex, so all stamps and expiry sums
        ' use that date.
        FechaHoy = CDate(Conex.FechaHoy)

        TxtASys.Text = w03a.P03aSYS
        TxtAUser.Text = w03a.P03aUser

        BuscaPar03a()
        BuscaPar03b()
        BuscaPar03c()

        If w03a.Existe = True And SegSagu.Wp03a.P03aNIV > w03a.P03aNIV Then
            TxtError = "Usted no puede modificar un USUARIO con un NIVEL de seguridad superior. "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Close()
        Else
            ShowDialog()
        End If

    End Sub

    Private Sub BuscaPar03a()

        If w03a.Existe = True Then

            TxtAClave.Text = w03a.P03aClave
            TxtANombre.Text = w03a.P03aNombre
            TxtAUbica.Text = w03a.P03aUbica

            If w03a.P03aSIT = "A" Then ComboSIT.SelectedIndex = 0
            If w03a.P03aSIT = "I" Then ComboSIT.SelectedIndex = 1
            If w03a.P03aSIT = "R" Then ComboSIT.SelectedIndex = 2

            ' SelectedIndex throws when NIV is outside the item range, and the catch then falls
            ' back to item 0.
            Try
                ComboNiv.SelectedIndex = w03a.P03aNIV
            Catch ex As Exception
                ComboNiv.SelectedIndex = 0
            End Try

            TxtADias.Text = w03a.P03aDias

            TxtFehHoy.Text = "Hoy : " & String.Format("{0:dd-MM-yyyy}", FechaHoy)

            TxtAFehInc.Text = "Error"
            ' Stored dates are laid out as yyyy-MM-dd. Substring(4,4) carries both dashes with the
            ' month, so the display becomes dd-MM-yyyy. Shorter strings keep the "Error" text.
            If w03a.P03aFEHInc.Length >= 10 Then
                TxtAFehInc.Text = "Inc.: " &
                    w03a.P03aFEHInc.Substring(8, 2) &
                    w03a.P03aFEHInc.Substring(4, 4) &
                    w03a.P03aFEHInc.Substring(0, 4)
            End If

            TxtAFehExp.Text = "Error"
            If w03a.P03aFEHExp.Length >= 10 Then
                TxtAFehExp.Text = "Exp.: " &
                    w03a.P03aFEHExp.Substring(8, 2) &
                    w03a.P03aFEHExp.Substring(4, 4) &
                    w03a.P03aFEHExp.Substring(0, 4)
            End If

            TxtAFehChg.Text = "Error"
            If w03a.P03aFEHChg.Length >= 10 Then
                TxtAFehChg.Text = "Mod.: " &
                    w03a.P03aFEHChg.Substring(8, 2) &
                    w03a.P03aFEHChg.Substring(4, 4) &
                    w03a.P03aFEHChg.Substring(0, 4)
            End If

            TxtaFehUso.Text = "Error"
            If w03a.P03aFEHUso.Length >= 10 Then
                TxtaFehUso.Text = "Uso.: " &
                    w03a.P03aFEHUso.Substring(8, 2) &
                    w03a.P03aFEHUso.Substring(4, 4) &
                    w03a.P03aFEHUso.Substring(0, 4)
            End If

            TxtaIP.Text = "IP: " & w03a.P03aIP

            SavaClave = w03a.P03aClave
            SavaSit = w03a.P03aSIT
            SavaNiv = w03a.P03aNIV
            SavaDias = w03a.P03aDias

            'NO existe el USUARIO
        Else

            ' New user defaults: 90 days, with all four dates set to today.
            w03a.P03aDias = 90
            w03a.P03aFEHInc = String.Format("{0:yyyy-MM-dd}", FechaHoy)
            w03a.P03aFEHChg = w03a.P03aFEHInc
            w03a.P03aFEHUso = w03a.P03aFEHInc
            w03a.P03aFEHExp = w03a.P03aFEHInc
            w03a.P03aIP = " "

            TxtADias.Text = w03a.P03aDias
            ComboSIT.SelectedIndex = 0
            ComboNiv.SelectedIndex = 3

            ComboSIT.Enabled = False
            BtnCias.Enabled = False
            BtnEliminar.Enabled = False

            ' SavaSit " " differs from any combo code, so ValSit always stamps the change date for
            ' a new user. SavaDias 0 makes ValDias compute the expiry for any valid day count.
            SavaClave = " "
            SavaSit = " "
            SavaNiv = 3
            SavaDias = 0

        End If


    End Sub

    ''' <summary>
    ''' Reads the related row by SYS and User with the number key zeroed. EliminaByC sets the same
    ''' keys before deleting.
    ''' </summary>
    Private Sub BuscaPar03b()

        w03b.P03bSYS = w03a.P03aSYS
        w03b.P03bUser = w03a.P03aUser
        w03b.P03bNRO = 0

        w03b.LeeReg()

    End Sub

    Private Sub BuscaPar03c()

        w03c.P03cSYS = w03a.P03aSYS
        w03c.P03cUser = w03a.P03aUser
        w03c.P03cCia = 0
        w03c.P03cSuc = 0
        w03c.P03cDiv = 0

        w03c.LeeReg()

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, so only one message is shown per
    ''' attempt.
    ''' </summary>
    Private Sub Validar()

        HayError = False

        If HayError = False Then ValClave()
        If HayError = False Then ValNombre()
        If HayError = False Then ValUbicacion()
        If HayError = False Then ValSit()
        If HayError = False Then ValNiv()
        If HayError = False Then ValDias()

        If HayError = True Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub ValClave()

        w03a.P03aClave = TxtAClave.Text.Trim.ToUpper

        If w03a.P03aClave = "" Then
            TxtError = "Debe Colocar el PASSWORD o CLAVE"
            HayError = True
        ElseIf w03a.P03aClave.Length > 20 Then
            TxtError = "La CLAVE no puede exceder de 20 Caracteres"
            HayError = True
        Else
            ' A changed key resets SavaDias. ValDias then recomputes the expiry even when the day
            ' count is unchanged; for example, 90 days with a new key gives today plus 90.
            If w03a.P03aClave <> SavaClave Then
                SavaDias = 0
            End If
        End If

        If HayError = True Then TxtAClave.Focus()

    End Sub

    Private Sub ValNombre()

        w03a.P03aNombre = TxtANombre.Text.Trim.ToUpper

        If w03a.P03aNombre = "" Then
            TxtError = "Debe Colocar el NOMBRE y APELLIDO del USUARIO"
            HayError = True
            TxtANombre.Focus()
        Else
            If w03a.P03aNombre.Length > 30 Then
                TxtError = "El NOMBRE no puede exceder de 30 Caracteres"
                HayError = True
                TxtANombre.Focus()
            End If
        End If

    End Sub

    Private Sub ValUbicacion()

        w03a.P03aUbica = TxtAUbica.Text.Trim.ToUpper

        If w03a.P03aUbica = "" Then
            TxtError = "Debe Colocar la UBICACION o LUGAR de TRABAJO del USUARIO"
            HayError = True
            TxtAUbica.Focus()
        Else
            If w03a.P03aUbica.Length > 30 Then
                TxtError = "La UBICACION no puede exceder de 40 Caracteres"
                HayError = True
                TxtAUbica.Focus()
            End If
        End If

    End Sub

    Private Sub ValSit()

        ' The first character of the selected item text becomes the situation code. If the code
        ' differs from the loaded one, the change date is set to today.
        w03a.P03aSIT = ComboSIT.SelectedItem.substring(0, 1)

        'Grabo la fecha del ultimo cambio a la Situacion
        If w03a.P03aSIT <> SavaSit Then

            w03a.P03aFEHChg = String.Format("{0:yyyy-MM-dd}", FechaHoy)

            TxtAFehChg.Text = "Mod.: " &
                w03a.P03aFEHChg.Substring(8, 2) &
                w03a.P03aFEHChg.Substring(4, 4) &
                w03a.P03aFEHChg.Substring(0, 4)

        End If

    End Sub

    Private Sub ValNiv()

        ' The first character of the item is converted to the integer level, so each item text has
        ' to begin with a digit.
        w03a.P03aNIV = ComboNiv.SelectedItem.substring(0, 1)

        ' A smaller number than the operator's own level is refused. For example, an operator at
        ' level 2 cannot assign 0 or 1.
        If w03a.P03aNIV < SegSagu.Wp03a.P03aNIV Then
            TxtError = "No puede otorgar un Nivel de Seguridad superior al del Operador "
            HayError = True
            ComboNiv.Focus()
        End If

    End Sub

    Private Sub ValDias()

        ' Pasted text bypasses the KeyPress filter. When TryParse fails, nDias stays 0, and the
        ' check below rejects it.
        If TxtADias.Text = "" Then TxtADias.Text = "0"
        Dim nDias As Integer = 0
        Integer.TryParse(TxtADias.Text, nDias)
        w03a.P03aDias = nDias

        ' Below 2 is an error; an unchanged count keeps the stored expiry. Any other count sets
        ' the expiry to today plus that many days, so 30 gives the date 30 days after FechaHoy.
        If w03a.P03aDias < 2 Then
            TxtError = "La Cantidad de DIAS debe ser mayor o Igual a 2 (dos)"
            HayError = True
        ElseIf w03a.P03aDias = SavaDias Then
            ' nada
        Else

            FechaWrk = FechaHoy.AddDays(w03a.P03aDias)

            w03a.P03aFEHExp = String.Format("{0:yyyy-MM-dd}", FechaWrk)

            TxtAFehExp.Text = "Exp.: " &
                w03a.P03aFEHExp.Substring(8, 2) &
                w03a.P03aFEHExp.Substring(4, 4) &
                w03a.P03aFEHExp.Substring(0, 4)

        End If

        If HayError = True Then TxtADias.Focus()

    End Sub

    ''' <summary>
    ''' Hides this form while the company-access form Pa0506a runs with the same user object, and
    ''' shows it again afterwards.
    ''' </summary>
    Private Sub ModCias()

        Cursor = Cursors.WaitCursor
        Visible = False

        Dim PaCias As New Pa0506a
        PaCias.PrgPa0506a(w03a)

        Visible = True
        Cursor = Cursors.Default

    End Sub

    Private Sub BtnCias_Click(sender As Object, e As EventArgs) Handles BtnCias.Click
        ModCias()
    End Sub

    Private Sub BtnAddMod_Click(sender As Object, e As EventArgs) Handles BtnAddMod.Click

        Validar()

        If HayError = True Then Exit Sub

        ' An existing user is updated and the form closes whether or not the update reported
        ' IOerror.
        If w03a.Existe = True Then

            Cursor = Cursors.WaitCursor
            w03a.UpdateRegTodo()
            Cursor = Cursors.Default

            If w03a.IOerror = True Then
                TxtError = " No se pudo MODIFICAR su Registro en la Tabla" + strTabla + " (Avise a Sistemas)"
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Close()

            'no existe
        Else

            Cursor = Cursors.WaitCursor
            ' A new user is inserted. Only after a successful insert are users with a level number
            ' above 2 sent straight to the company-access form.
            w03a.GrabaReg()
            Cursor = Cursors.Default

            If w03a.IOerror = True Then
                TxtError = " No se pudo incorporar su Registro en la Tabla" + strTabla + " (Avise a Sistemas)"
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Close()
            Else

                If w03a.P03aNIV > 2 Then
                    TxtError = "A continuacion vamos a presentarle el formato para que Indique las Empresas a las cuales tiene acceso "
                    MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ModCias()
                End If

                Close()

            End If
        End If

    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click

        Dim Rta As MsgBoxResult

        TxtError = "Esta SEGURO que quiere ELIMINAR el USUARIO y todos sus NIVELES de SEGURIDAD ?"

        Rta = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Related rows are removed before the user row, but only w03a.IOerror is checked. The form
        ' stays open when that delete fails.
        If Rta = vbYes Then
            Cursor = Cursors.WaitCursor
            EliminaByC()
            w03a.EliminaReg()
            Cursor = Cursors.Default

            If w03a.IOerror = True Then
                TxtError = " No se pudo ELIMINAR su Registro de la tabla: " + strTabla
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both dependent objects get the user's SYS and User keys, with their remaining keys set to
    ''' zero, before each EliminaReg call.
    ''' </summary>
    Private Sub EliminaByC()

        w03b.P03bSYS = w03a.P03aSYS
        w03b.P03bUser = w03a.P03aUser
        w03b.P03bNRO = 0
        w03b.EliminaReg()

        w03c.P03cSYS = w03a.P03aSYS
        w03c.P03cUser = w03a.P03aUser
        w03c.P03cCia = 0
        w03c.P03cSuc = 0
        w03c.P03cDiv = 0
        w03c.EliminaReg()


    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

    Private Sub TxtADias_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtADias.KeyPress

        Dim Tecla As Char = e.KeyChar

        ' Only digits and Backspace reach the box; every other key is swallowed.
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) = True Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub TxtAClave_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtAClave.KeyDown
        Select Case e.KeyCode

            ' The F12 reveal works only for a level 0 operator. It shares the NoseVE toggle with
            ' BtnVer, so both controls stay in step.
            Case Keys.F12
                If SegSagu.Wp03a.P03aNIV > 0 Then Exit Sub
                If NoseVE = True Then
                    NoseVE = False
                    TxtAClave.PasswordChar = ""
                Else
                    NoseVE = True
                    TxtAClave.PasswordChar = "*"
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Same toggle as F12. The button is hidden in SeguPa0301b for operators above level 0.
    ''' </summary>
    Private Sub BtnVer_Click(sender As Object, e As EventArgs) Handles BtnVer.Click

        If NoseVE = True Then
            NoseVE = False
            TxtAClave.PasswordChar = ""
        Else
            NoseVE = True
            TxtAClave.PasswordChar = "*"
        End If

    End Sub
End Class
