''' <summary>
''' Runs the login dialog. SeguPa0302a_Acceso fills the system and server labels and shows the form
''' modally. Aceptar runs Valida_Todo, which checks user, password, the user lookup and password
''' expiry in that order, each skipped once HayError is set. On success Entrada_Aceptada records the
''' use and IP, loads the user's related data, may ask security questions, reads the system
''' parameters and fills RetornoPa0302a before closing. wp03a is shared by Busca_Usuario,
''' Clave_Expirada and Entrada_Aceptada, so the lookup must run before the other two.
''' </summary>
Public Class Pa0302a
    Public RetornoPa0302a As RetornoPa0302a = Nothing
    Dim wp01a As clPar01a = Nothing
    Dim wp03a As clPar03a = Nothing
    Dim wSistema As String = ""
    Dim wMotor As String = ""
    Dim TxtError As String = ""
    Dim PrgTitulo As String = "Pa0302a - Acceso al Sistema"
    Dim HayError As Boolean = False
    '===============================================================================================
    ' Sub SeguPa0302a_Acceso() => Pide Usuario y Clave (Par03A) y carga los Parametros (Par01A)
    '                            RetornoPa0302a = Nothing, en caso de Salida sin Ingresar
    '===============================================================================================
    Public Sub SeguPa0302a_Acceso(pSistema As String, pMotor As Integer, pRutaMotor As String, pBaseDatos As String)
        wSistema = pSistema.Trim.ToUpper
        ' The engine number is kept as text for the label and for the parameter read in
        ' Entrada_Aceptada.
        wMotor = pMotor.ToString
        TxtASys.Text = wSistema
        LblServidor.Text = "Servidor: (" & wMotor & ") " & pRutaMotor.Trim & ", BD: " & pBaseDatos.Trim
        ShowDialog()
    End Sub

    Private Sub Valida_Todo()
        ' Reset on each attempt. Because each check runs only while the earlier ones passed, the
        ' lookup never runs with an empty user or password.
        HayError = False
        If Not HayError Then ValUsuario()
        If Not HayError Then ValClave()
        If Not HayError Then Busca_Usuario()
        If Not HayError Then Clave_Expirada()
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Cleared after it is shown, so the next attempt starts without a stale message.
            TxtError = ""
        End If
    End Sub

    Private Sub ValUsuario()
        ' Normalized in the box itself, so Busca_Usuario sends the trimmed, uppercased user.
        TxtAUser.Text = TxtAUser.Text.Trim.ToUpper
        If TxtAUser.Text = "" Then
            TxtError = "Debe Colocar su USUARIO"
            HayError = True
            TxtAUser.Focus()
        End If
    End Sub

    Private Sub ValClave()
        ' The password is uppercased too, so typing "abc" or "ABC" sends the same value to the
        ' lookup.
        TxtAClave.Text = TxtAClave.Text.Trim.ToUpper
        If TxtAClave.Text = "" Then
            TxtError = "Debe Colocar su PASSWORD o CLAVE"
            HayError = True
            TxtAClave.Focus()
        End If
    End Sub

    Private Sub Busca_Usuario()
        ' LeeReg filtra tambien por la Clave: si no hay registro, Usuario o Clave no son validos
        wp03a = New clPar03a
        wp03a.P03aSYS = wSistema
        wp03a.P03aUser = TxtAUser.Text
        wp03a.P03aClave = TxtAClave.Text
        wp03a.LeeReg()
        If Not wp03a.Existe Then
            TxtError = "USUARIO o CLAVE no son Validos para el Sistema: " & wSistema
            HayError = True
            ' Clearing the password forces it to be typed again on the next try.
            TxtAClave.Text = ""
            TxtAClave.Focus()
        End If
    End Sub

    Private Sub Clave_Expirada()
        ' Las fechas son texto yyyy-MM-dd y se comparan como texto
        If wp03a.wFechaHoy > wp03a.P03aFEHExp Then
            MessageBox.Show("Su CLAVE Expiro el: " & wp03a.P03aFEHExp & vbNewLine & "Debe Cambiarla", PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Dim Cambio As New Pa0302b
            ' A False result means the password was not changed, and the login is refused.
            If Not Cambio.PrgPa0302b(wp03a) Then
                TxtError = "Su CLAVE Expiro y no fue Cambiada. Entrada Rechazada"
                HayError = True
            End If
        End If
    End Sub

    Private Sub Preguntas_Seguridad()
        ' Niveles 3 y 4: Debe Responder preguntas de Seguridad (cuando aun no tiene respuestas)
        If wp03a.P03aNIV < 3 Or wp03a.P03aNIV > 4 Then Return
        ' Wp03b is filled by BuscaPar03b in Entrada_Aceptada, so this check must run after that
        ' call.
        If wp03a.Wp03b.Existe Then Return
        SegLanmedex.Wp03a = wp03a           'Pa0301c muestra al Operador de la sesion
        Dim Preguntas As New Pa0301c
        Preguntas.SeguPa0301c(wp03a, wp03a.Wp03b)
    End Sub

    Private Sub Entrada_Aceptada()
        ' Must come before UpdateRegValClave, which stores the IP.
        wp03a.DameIP()
        wp03a.UpdateRegValClave()           'Fecha de Uso e IP
        wp03a.BuscaPar03b()
        wp03a.BuscaPar03c()
        wp03a.BuscaPar05f()
        ' Runs after BuscaPar03b, whose result it reads.
        Preguntas_Seguridad()

        wp01a = New clPar01a
        wp01a.LeeReg_Uno(wSistema, wMotor)

        RetornoPa0302a = New RetornoPa0302a
        RetornoPa0302a.Clave_Ok = True
        RetornoPa0302a.ClPar01a = wp01a
        RetornoPa0302a.ClPar03a = wp03a
        ' Closing ends the ShowDialog call in SeguPa0302a_Acceso, and the caller then reads
        ' RetornoPa0302a.
        Close()
    End Sub

    Private Sub BtnAceptar_Click(sender As Object, e As EventArgs) Handles BtnAceptar.Click
        Valida_Todo()
        ' A failed check leaves the dialog open for another attempt.
        If HayError Then Exit Sub
        Entrada_Aceptada()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        RetornoPa0302a = Nothing
        Close()
    End Sub
End Class
