''' <summary>
''' Holds one branch record of table Ges02Age, keyed by the pair G02CIA and G02AGE, in public
''' fields, together with the DataTable Dt that LeeReg fills. CambioDeAge and UbicarAge load every
''' branch on first use. After that they search Dt in memory through BuscarEnDt or Select, and Dt is
''' reused until LeeReg runs again. GrabaReg, ModificarReg and EliminarReg write the fields back
''' through SaguComun.Conex; updates and deletes select the row by both key parts.
''' </summary>
Public Class ClGes02
    Public strTabla, strCampos As String
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Public strValores As String = ""
    Public Dt As DataTable = Nothing
    Public dr() As DataRow
    Public Existe, IOerror, HayError As Boolean
    Public TxtError As String = ""
    Dim PrgTitulo As String = "clGes02: Branches Control "
    Public G02CIA, G02AGE As Integer
    Public G02NAM, G02DIR, G02APT, G02CIU, G02EDO, G02ZIP, G02Pais As String
    Public Sub New()
        G02CIA = 0
        G02AGE = 0
        G02NAM = " "
        G02DIR = " "
        G02APT = " "
        G02CIU = " "
        G02EDO = " "
        G02ZIP = " "
        G02Pais = "USA"

        strTabla = "Ges02Age"
        strCampos = "*"
    End Sub

    Public Sub LeeReg()

        strTabla = "Ges02Age"
        strCampos = "*"
        strFiltro = ""
        ' When G02CIA is 0, every branch is read, whatever G02AGE holds. G02CIA 3 with G02AGE 0
        ' reads all branches of company 3, and setting both reads one branch.
        If G02CIA > 0 Then
            strFiltro = "G02Cia = " & G02CIA
            If G02AGE > 0 Then
                strFiltro += " and G02age = " & G02AGE
            End If
        End If
        strOrden = "Order by G02Cia, G02Age"
        Dt = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        Existe = False
        ' The first row in company and branch order is loaded into the fields; with no rows the
        ' fields keep their previous values.
        If Dt.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt.Rows(0))
            If Dt.Rows.Count = 1 Then
                ApuntarCli04Par()
            End If

        End If

    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G02CIA = wr("G02CIA")
        G02AGE = wr("G02AGE")
        G02NAM = wr("G02NAM")
        G02DIR = wr("G02DiR")
        G02APT = wr("G02APT")
        G02CIU = wr("G02Ciu")
        G02EDO = wr("G02Edo")
        G02ZIP = wr("G02Zip")
        G02Pais = wr("G02Pais")
    End Sub

    Public Sub GrabaReg()

        strTabla = "Ges02Age"
        strCampos = "(G02CIA, G02AGE, G02NAM, G02Dir, G02Apt, G02Ciu, G02Edo, G02Zip, G02Pais)"
        strValores = "(" & G02CIA _
                     & "; " & G02AGE _
                     & "; '" & Replace(G02NAM, "'", "''") _
                     & "'; '" & Replace(G02DIR, "'", "''") _
                     & "'; '" & Replace(G02APT, "'", "''") _
                     & "'; '" & Replace(G02CIU, "'", "''") _
                     & "'; '" & Replace(G02EDO, "'", "''") _
                     & "'; '" & Replace(G02ZIP, "'", "''") _
                     & "'; '" & Replace(G02Pais, "'", "''") _
                     & "')"
        ' As in ClGes00, a comma inside any text is kept. For example, "Suite 4, Floor 2"
        ' is stored as typed.
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub ModificarReg()
        strTabla = "Ges02Age"
        ' Both key parts are written with the values the filter selects on, so this update never
        ' moves a record to another key.
        strValores = "G02CIA = " & G02CIA _
                     & "; G02AGE = " & G02AGE _
                     & "; G02NAM = '" & Replace(G02NAM, "'", "''") _
                     & "'; G02Dir = '" & Replace(G02DIR, "'", "''") _
                     & "'; G02Apt = '" & Replace(G02APT, "'", "''") _
                     & "'; G02Ciu = '" & Replace(G02CIU, "'", "''") _
                     & "'; G02Edo = '" & Replace(G02EDO, "'", "''") _
                     & "'; G02Zip = '" & Replace(G02ZIP, "'", "''") _
                    & "'; G02Pais = '" & Replace(G02Pais, "'", "''") _
                    & "'"
        strFiltro = "G02Cia = " & G02CIA & " and G02age = " & G02AGE
        ModificarInterno()
    End Sub

    Public Sub ModificarInterno()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminarReg()
        strTabla = "Ges02Age"
        strFiltro = "G02Cia = " & G02CIA & " and G02age = " & G02AGE
        IOerror = False
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Validates a typed branch number against the company held in SaguComun.ClinDTMem.wg01, not
    ''' against one passed in. The number is accepted only if it lies between 1 and 99 and exists in
    ''' Dt; BuscarEnDt then loads that branch into the fields. Blank or non-numeric input resets
    ''' pAgeNro to "0", while zero or a number above 99 only sets the message.
    ''' </summary>
    Public Function CambioDeAge(ByRef pAgeNro As Object) As String
        'Verifica que el valor de la Age exista
        If Dt Is Nothing Then
            G02CIA = 0
            G02AGE = 0
            LeeReg()
        End If

        Dim strAge As String = pAgeNro
        TxtError = ""
        If strAge.Length < 1 Then
            TxtError = "Debe colocar el Numero de la Agencia"
            pAgeNro = "0"
        Else
            HayError = IsNumeric(strAge)
            If Not HayError Then
                TxtError = "El Codigo de la Agencia debe ser Numerico"
                pAgeNro = "0"
            Else
                ' G02CIA and G02AGE are overwritten before the lookup, so they keep the tried key
                ' even when the branch is not found.
                HayError = False
                G02CIA = SaguComun.ClinDTMem.wg01.G01CIA
                G02AGE = CInt(strAge)
                If G02AGE = 0 Then
                    TxtError = "El Numero de la Agencia no puede ser CERO"
                Else
                    If G02AGE > 99 Then
                        TxtError = "El Numero de la Agencia no puede ser mayor a 99"
                    Else
                        BuscarEnDt()
                        If Not Existe Then
                            TxtError = "La Agencia No Existe. Use Doble Click"
                        End If
                    End If
                End If


            End If
        End If
        ' HayError ends True whenever a message was set and False otherwise, because it was
        ' cleared above once the input proved numeric.
        If TxtError.Length > 0 Then
            HayError = True
        End If

        Return (TxtError)

    End Function

    ''' <summary>
    ''' Returns the trimmed name of branch pAgeNro of company pCiaNro through pAgeNam. The key
    ''' fields are left unchanged, except on a first load of Dt, which sets them to 0 and then to
    ''' the first branch read. HayError is only ever set True here.
    ''' </summary>
    Public Function UbicarAge(ByRef pCiaNro As Object, ByRef pAgeNro As Object,
                   ByRef pAgeNam As Object) As String

        Dim iCia As Integer = CInt(pCiaNro), iAge As Integer = CInt(pAgeNro)
        pAgeNam = ""
        TxtError = ""

        If Dt Is Nothing Then
            G02CIA = 0
            G02AGE = 0
            LeeReg()
        End If
        strFiltro = "G02CIA = " & iCia & " and G02AGE = " & iAge
        Dt.Select(strFiltro)
        dr = Dt.Select(strFiltro)
        If dr.Count > 0 Then
            pAgeNam = dr(0).Item("G02NAM")
            pAgeNam = pAgeNam.trim()
        Else
            TxtError = "La Agencia No Existe. Use Doble Click"
        End If
        If TxtError.Length > 0 Then
            HayError = True
        End If

        Return (TxtError)

    End Function


    ''' <summary>
    ''' Looks up the current G02CIA and G02AGE in Dt. When Dt is Nothing or holds no match, Existe
    ''' is False and the fields are left as they were.
    ''' </summary>
    Public Sub BuscarEnDt()

        Existe = False
        If Dt IsNot Nothing Then
            strFiltro = "G02CIA = " & G02CIA & " and G02AGE = " & G02AGE
            dr = Dt.Select(strFiltro)
            If dr.Count > 0 Then
                Existe = True
                CargarRegistro(dr(0))
                ApuntarCli04Par()
            End If
        End If


    End Sub

    Private Sub ApuntarCli04Par()

    End Sub

End Class
