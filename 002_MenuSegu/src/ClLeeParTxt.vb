' Locates and loads a system's text parameter file, then publishes its settings to the shared
' Conex object. DameParametros drives the steps in order: ArmaNamePar builds the file name from
' the system code, ArmaUbicPar searches parent directories for the SaguParam folder, and
' LeeArchivo reads each line through Analiza and PrcDefault_1. FinArchivo checks the required
' values and calls DameIP, which picks the station address and engine route. HayError and TxtError
' carry a failure between steps, and later steps are skipped once either is set.
Imports System.IO
Imports SaguComun
Public Class ClLeeParTxt
    Public TxtError As String = ""
    Public HayError As Boolean=false
    Private myUbicac as string
    Private StrSys As String
    Private StrFileInp as string = "HsXXXPar.txt"
    Private StrDirRaiz As String = ""
    Private StrDirPar1 As string = ""
    Private StrDirPar2 As String = "SaguParam"
    Private StrDirWork As String = ""
    Private DirectorioUbicado as boolean=false
    Private ParametroUbicado as boolean=false
    Private PrgTitulo As string = "ClLeeParTxt: Ubica Parámetros"
    Private LargoReg as integer = 0
    Private LargoMax as integer = 0
    Private CanItems As Integer = 0
    Private StrNmro As String
    Private StrDato As String
    Private StrLinea As String
    Private MatrizRetorno As string()
    Private wLargoCompara as integer = 0

    ''' <summary>
    ''' Each step runs only if the ones before it succeeded. Any failure is shown in a message box
    ''' and copied into Conex, and HayErrorSalir is also raised.
    ''' </summary>
    Public Sub DameParametros(pSys as string)
        StrSys = pSys.Trim().ToUpper()
        If not HayError Then ArmaNamePar()
        If not HayError Then ArmaUbicPar()
        If ParametroUbicado Then LeeArchivo()

        If HayError then
            MessageBox.Show(TxtError, PrgTitulo,MessageBoxButtons.OK,MessageBoxIcon.Error)
            conex.TxtError = TxtError
            Conex.HayErrorSalir = True
            Conex.HayError = True
        Else
        
        End if
    End Sub

    ''' <summary>
    ''' Only the first three characters of the system code are used. For example, "abcd" becomes
    ''' "ABCD", then "ABC", and gives the file name "HSABCPAR.TXT".
    ''' </summary>
    Private Sub ArmaNamePar()
        Dim wSist As String = StrSys
        If StrSys.Length < 3 Then
            TxtError = "Sistema NO puede tener menos de 3 caracteres: " & StrSys
            HayError = True
        Else
            If wSist.Length > 3 Then wSist = wSist.Substring(0, 3)
            StrFileInp = "Hs" & wSist & "par.txt"
            StrFileInp = StrFileInp.Trim().ToUpper()
        End if
    End Sub

    Private Sub ArmaUbicPar()
        myUbicac = IO.Directory.GetCurrentDirectory()
        StrDirRaiz = myUbicac.Trim()

        MatrizRetorno = Split(myUbicac, IO.Path.DirectorySeparatorChar)
        ParametroUbicado = False
        Dim I as integer = MatrizRetorno.Length - 1
        If I < 2 Then
            TxtError = "Directorio de Parametros NO existe. Debe Crear Directorio: " & StrDirPar2
            HayError = True
            Return
        End If

        While I > 1
            Dim wTxt as string = MatrizRetorno(I)
            Dim wLargo AS Integer = wTxt.Length + 1
            ' Cuts the last segment and its separator off the end of the path, so each pass moves
            ' up one level.
            StrDirRaiz = StrDirRaiz.Substring(0, StrDirRaiz.Length - wLargo)
            I = I - 1
            StrDirPar1 = StrDirRaiz + IO.Path.DirectorySeparatorChar + StrDirPar2
            If IO.Directory.Exists(StrDirPar1) then
                DirectorioUbicado=true
                StrDirWork = StrDirPar1.Trim() + IO.Path.DirectorySeparatorChar + StrFileInp.Trim()
                ' The search stops at the first SaguParam folder found. If that folder lacks the
                ' file, this is an error, and higher folders are not tried.
                If IO.File.Exists(StrDirWork) Then
                    ParametroUbicado=true
                    Return
                Else
                    TxtError = "Archivo de Parametros NO existe en: " & StrDirWork.Trim()
                    HayError = True
                    Return
                End if
            End if
        End While
        
        If not DirectorioUbicado Then
            TxtError = "Directorio de Parametros NO existe. Debe Crear Directorio: " & StrDirPar2
            HayError = True
        Else
        End if

    End Sub

    Private Sub AbrirArchivo()
        Try
            ' Uses VB file number 1. LeeArchivo and FinArchivo read from and close that same
            ' number.
            FileOpen(1, StrDirWork, OpenMode.Input)
        Catch
            TxtError = "No pude abrir Archivo de Parametros: " & StrDirWork
            HayError = True
            Return
        End Try
    End Sub

    Private Sub LeeArchivo()
        ' Clears the error flag so that reading starts from a clean state.
        HayError = False
        AbrirArchivo()
        If HayError Then
            Return
        End If

        ' This root path is provisional. FinArchivo replaces it with the SaguParam folder when the
        ' required values are present.
        conex.StrDireInp = StrDirRaiz
        Conex.StrFileInp = StrFileInp
        TxtError = ""
        While EOF(1) = False
            StrLinea = LineInput(1)
            Analiza()
        End While
        FinArchivo()

    End Sub

    ''' <summary>
    ''' Ignores blank lines, short lines and lines starting with "*". An inline "*" after position 3
    ''' starts a comment. For example, "02-3  * motor" has "*" at index 6 and is cut down to "02-3".
    ''' </summary>
    Private Sub Analiza()
        StrLinea = StrLinea.Trim()
        If StrLinea.Length < 4 Then Return
        If StrLinea.Substring(0,1) ="*" Then Return
        LargoReg = StrLinea.Length
        LargoMax = -1

        LargoMax = StrLinea.IndexOf("*")
        If LargoMax > 3 Then 
            StrLinea = StrLinea.Substring(0, LargoMax)
            StrLinea = StrLinea.Trim()
        End if

        If StrLinea.Length < 4 Then Return
        PrcDefault_1()        
    End Sub

    ''' <summary>
    ''' The first three characters select the setting, and the rest is its value. For example,
    ''' "02-3" gives code "02-" and value "3". Most values are stored in upper case, while user,
    ''' password, routes and email values keep their case. Unknown codes are ignored and not counted
    ''' in CanItems.
    ''' </summary>
    Private Sub PrcDefault_1()
        StrNmro = StrLinea.Substring(0,3)
        StrDato = StrLinea.Substring(3,  StrLinea.Length - 3)
        CanItems += 1
        Select Case StrNmro
            Case "01-"
                conex.parSistema = StrSys 
                Conex.parSistTXT = StrDato.Trim().ToUpper()
            Case "02-"
                conex.parCualMotor = StrDato.Trim().ToUpper()
                
            Case "03-"
                Conex.parRutaMotor = StrDato.Trim().ToUpper()
            Case "04-"
                conex.parBaseDatos = StrDato.Trim().ToUpper()
            Case "05-"
                conex.parDirWork1 = StrDato.Trim().ToUpper()
            Case "06-"
                conex.parDirWork2 = StrDato.Trim().ToUpper()
            Case "07-"
                conex.parUsuario = StrDato.Trim()
            Case "08-"
                conex.parPassword = StrDato.Trim()
            Case "09-"
                conex.parBDObjeto1 = StrDato.Trim().ToUpper()
            Case "10-"
                conex.parUtil = StrDato.Trim().ToUpper()
            Case "40-"
                Conex.parRutaInternet = StrDato.Trim()
            Case "41-"
                Conex.parRutaServidor = StrDato.Trim()
            Case "42-"
                Conex.parRutaComparar = StrDato.Trim()
            Case "51-"
                conex.parEmailFrom = StrDato.Trim()
            Case "52-"
                conex.parEmailPass = StrDato.Trim()
            Case "53-"
                conex.parEmailPort = StrDato.Trim()
            Case "54-"
                conex.parEmailHost = StrDato.Trim()

            Case Else
                CanItems = CanItems - 1
        End Select
        
    End Sub

    Private Sub FinArchivo()
        FileClose(1)
        If Conex.parSistema.Length < 1 Or Conex.parCualMotor.Length < 1 Or Conex.parRutaMotor.Length < 1 Then
            TxtError = "Faltan Datos en el Archivo de Conex.parametros en: " & StrDirWork
            HayError = True  
        Else  
            ' When the engine code is "3" and no database is given, the database defaults to
            ' "HUTILBO".
            If Conex.parCualMotor = "3" And Conex.parBaseDatos.Length < 1 Then Conex.parBaseDatos = "HUTILBO"
            Conex.StrDireInp = StrDirPar1.trim()
            Conex.StrFileInp = StrFileInp.trim()
            DameIP()        
        End If 

    End Sub

    ''' <summary>
    ''' Resolves this machine's name and takes its first address that starts with the 42- prefix. If
    ''' no address matches, the 40- route is used as both the station and the engine route.
    ''' </summary>
    Public Sub DameIP()
        conex.parRutaNombrePC = System.Net.Dns.GetHostName
        Dim MyHost As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(Conex.parRutaNombrePC)
        Dim MyIP As String

        wLargoCompara = Conex.parRutaComparar.Length
        conex.parRutaEstacion = ""

        For I As Integer = 0 To MyHost.AddressList.Length - 1
            MyIP = MyHost.AddressList(I).ToString
            DameIPLocal(MyIP)
            If conex.parRutaEstacion.Length > 0 Then Exit Sub
        Next I

        If Conex.parRutaEstacion.Length < 1 Then 
            conex.parRutaEstacion = Conex.parRutaInternet
            conex.parRutaMotor = Conex.parRutaInternet
        End if
    End Sub
    ''' <summary>
    ''' An address must be strictly longer than the prefix to qualify. An empty prefix gives a
    ''' length of 0, so any non-empty address matches. On a match, the engine route moves to the 41-
    ''' server route unless this address is the server itself.
    ''' </summary>
    Public Sub DameIPLocal(byref wIP As String)
        If wIP.Length <= wLargoCompara Then Return

        If wIP.Substring(0, wLargoCompara ) = Conex.parRutaComparar Then 
            Conex.parRutaEstacion = wIP.Trim()
            If conex.parRutaEstacion <> Conex.parRutaServidor Then conex.parRutaMotor = conex.parRutaServidor
        End if
    End Sub
End Class
