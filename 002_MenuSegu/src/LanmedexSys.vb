' Runs the security start-up for a system. It builds the shared connection and publishes both the
' connection and itself through the LanmedexComun module, then walks a fixed chain of checks. Each
' step in Entrada_Principal runs only while HayError is still False, so the first failing step
' leaves its message in TxtError and stops the rest. Results are kept in public fields (Wp01a,
' Wp03a, Wp04a, Modo_Prueba, Signo_Dec_User) that other code reads through SegLanmedex. A refused
' login also raises Conex.HayErrorSalir, which the data classes check before they run.
Option Strict On
Imports HsUtil
Public Class LanmedexSys
    '
    Public StrSysM As String = ""
    Public StrVersion As String = ""
    Public StrValeHasta As String = "2001-01-01"
    Public StrVers1 As String = ""
    Public StrVers2 As String = ""
    Public StrObjeto As String = ""
    '
    Public HayErrorSalir As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public Signo_Dec_User As String = "."
    Public Signo_Dec_Sist As String = "."
    Public Signo_Mil_Sist As String = ","
    '
    Public Modo_Prueba As Boolean = False
    Public Sist_Prueba As String = ""
    '
    Public Wp01a As clPar01a = Nothing
    Public Wp03a As clPar03a = Nothing
    Public Wp04a As clPar04a = Nothing
    Public Wu53e As ClNu53Edo = Nothing
    '
    Dim PrgTitulo As String = "LanmedexSys: Security"
    '
#Region "Procedimiento Inicial "

    ''' <summary>
    ''' Sys and version are trimmed and upper-cased. The optional texts default to a single space,
    ''' so an omitted one becomes an empty string after Trim. The expiry date is stored as given and
    ''' later compared as text in VerificaFecha.
    ''' </summary>
    Sub New(pSys As String, pVer As String, pExpira As String, Optional pVer1 As String = " ", Optional pVer2 As String = " ", Optional pObjt As String = " ")
        '
        StrSysM = pSys.Trim.ToUpper
        StrVersion = pVer.Trim.ToUpper
        StrVers1 = pVer1.Trim
        StrVers2 = pVer2.Trim
        StrObjeto = pObjt.Trim
        StrValeHasta = pExpira
        '
    End Sub

    Public Sub Entrada_Principal(ByRef pConex As LanmedexConex)
        '
        HayError = False
        '
        LanmedexComun.Conex = New LanmedexConex(StrSysM)    'No tengo una instancia de Conexion
        pConex = LanmedexComun.Conex                    'le paso la instancia al Principal
        LanmedexComun.SegLanmedex = Me                  'la sesion que leen sus pantallas
        '
        If StrSysM = "SQL" Then Return
        '
        If HayError = False Then Leer_Parametros_Txt()
        If HayError = False Then Pide_Clave()
        If HayError = False Then Agregar_Usuario()
        If HayError = False Then VerificaFecha()
        If HayError = False Then Cargar_Par01a()
        If HayError = False Then Calcular_Punto_Dec()

        ' On failure the message is shown once and then cleared, while HayErrorSalir stays True
        ' for the caller.
        If HayError = True Then
            HayErrorSalir = True
            MessageBox.Show(Me.TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.TxtError = ""
        Else
            pConex = LanmedexComun.Conex
        End If
        '
    End Sub

    Sub Leer_Parametros_Txt()
        '
        Dim LeeTxt As New ClLeeParTxt
        LeeTxt.DameParametros(StrSysM)
        ' Copies the reader's error so the chain in Entrada_Principal stops before the login
        ' screen.
        If LeeTxt.HayError = True Then HayError = True : TxtError = LeeTxt.TxtError : Return
        '
    End Sub

    Sub Pide_Clave()
        '
        Dim ProgPa0302a As New Pa0302a : ProgPa0302a.SeguPa0302a_Acceso(Conex.parSistema, CInt(Conex.parCualMotor), Conex.parRutaMotor, Conex.parBaseDatos)

        ' A Nothing result means access was refused. Setting Conex.HayErrorSalir also makes
        ' clPar51IBM return early from its constructor and from LeeReg.
        If ProgPa0302a.RetornoPa0302a Is Nothing Then
            TxtError = "Error de SEGURIDAD. Entrada Abortada"
            HayError = True
            Conex.HayErrorSalir = True
        Else
            ' Wp03a is later used by Agregar_Usuario and by clPar51IBM.PonAuditoria for the
            ' operator name.
            Wp01a = ProgPa0302a.RetornoPa0302a.ClPar01a
            Wp03a = ProgPa0302a.RetornoPa0302a.ClPar03a
            HayError = False
        End If
        '
    End Sub

    ''' <summary>
    ''' Runs after a successful login; Wp04a is kept so Eliminar_Usuario can remove the same user
    ''' again.
    ''' </summary>
    Private Sub Agregar_Usuario()
        '
        Wp04a = New clPar04a
        Wp04a.AddNewUser(Wp03a, StrObjeto)

    End Sub

    ''' <summary>
    ''' Does nothing when no user was added, and clears Wp04a afterwards so a second call is
    ''' harmless.
    ''' </summary>
    Sub Eliminar_Usuario()
        '
        If Wp04a Is Nothing Then Return
        '
        Wp04a.EliminaDeConex(Wp03a)
        Wp04a = Nothing
        '
    End Sub

    Sub VerificaFecha()
        'Cuando se instale el Producto se pondra una fecha limite de la licencia
        '
        If Conex.FechaHoy.Length <> 10 Then
            TxtError = "Falta la Fecha de HOY en el Sistema: " & Conex.FechaHoy
            HayError = True
            Return
        Else
            ' An expiry equal to today still passes; only a later FechaHoy fails.
            If Conex.FechaHoy > StrValeHasta Then
                TxtError = "(LanmedexSys) Su Licencia Expiro el: " & StrValeHasta & vbCrLf &
                 "Comuniquese con soporte-software.example "
                HayError = True
                Return
            End If
        End If

    End Sub

    Sub Cargar_Par01a()

        ' The error is set first and cleared only once Wp01a is confirmed loaded, so both a
        ' missing object and a missing row leave this message.
        TxtError = "(LanmedexSys) Tabla Par01a NO se Cargo en Programa de Solicitud de Clave. ERROR GRAVE"
        HayError = True

        If Wp01a Is Nothing Then Return
        If Wp01a.Existe = False Then Return
        TxtError = ""
        HayError = False

        ' Test mode is copied from the parameter row on each load, so a False there resets an
        ' earlier True.
        If Wp01a.Modo_Prueba = True Then
            Modo_Prueba = True
            '
        Else : Modo_Prueba = False
        End If
        '
        Wp01a.Verifica_Version(StrVersion, StrVers1, StrVers2)
        '
        If Wp01a.HayError = True Then
            ' A version mismatch stops here, so MontarEnConex runs only for an accepted version.
            HayError = True
            TxtError = Wp01a.TxtError
            Return
        End If
        '
        Wp01a.MontarEnConex()

        '
    End Sub

    Sub Cargar_Nu53e()

        ' U53Edo is set to 0 before both reads. Dt53w then becomes a separate copy of Dt53t, so
        ' edits to the working table leave the read table intact.
        Wu53e = New ClNu53Edo

        Wu53e.U53Edo = 0
        Wu53e.Lee_Reg()
        Wu53e.Lee_Todo()

        Wu53e.Dt53w = Wu53e.Dt53t.Copy

    End Sub

    Private Sub Calcular_Punto_Dec()
        '
        Dim Monto As Decimal = 9.99D
        ' With the user's culture, N2 formats 9.99 as "9.99" or "9,99". With a single integer
        ' digit no group separator appears, so index 1 always holds the decimal sign.
        Dim NumFrmt As String = Format(Monto, "N2")

        Signo_Dec_User = NumFrmt.Substring(1, 1)

    End Sub

#End Region

#Region "Procedimiento Generales "

    Sub Cambia_Coma_Por_Punto(ByRef pDatos As String)

        ' An empty string is returned unchanged; otherwise every comma becomes a point, so "1,5"
        ' becomes "1.5".
        If pDatos.Length < 1 Then Return
        pDatos = pDatos.Replace(",", ".")

    End Sub

#End Region

End Class


#Region " Variables Globales "
Module LanmedexComun

    ''' <summary>
    ''' Set by Entrada_Principal. clPar51IBM and clQ97Lic read it unqualified in their constructors,
    ''' so it must exist before either is created.
    ''' </summary>
    Public Conex As LanmedexConex = Nothing
    Public SegLanmedex As LanmedexSys = Nothing
    ''' <summary>SegSagu (SaguComun) is the other name of SegLanmedex: one session.</summary>
    Public Property SegSagu As LanmedexSys
        Get
            Return SegLanmedex
        End Get
        Set(value As LanmedexSys)
            SegLanmedex = value
        End Set
    End Property

End Module
#End Region
