Imports System.Net

Public Class clPar04a
    Public Dt As DataTable = Nothing
    Public strTabla, strCampos, strValores, strFiltro, StrOrden As String
    Public Existe As Boolean = False

    Public IOerror As Boolean
    Public wFechaRef As Date = Date.Now
    Public wFechaHoy As String = ""
    Public P04SYS As String = ""
    Public P04User As String = ""
    Public P04Prog As String = ""
    Public P04Ent As String = ""
    Public P04FechE As String = ""
    Public P04HoraE As String = ""
    Public P04Sal As String = ""
    Public P04FechS As String = ""
    Public P04HoraS As String = ""
    Public P04PC As String = ""
    Public P04IP As String = ""
    ''' <summary>
    ''' Set from the clPar03a passed to AddNewUser or EliminaDeConex. EliminaDeConex reads its
    ''' P03aNIV.
    ''' </summary>
    Dim Wp03a As clPar03a = Nothing
    ''' <summary>
    ''' These hold the PC and IP written by the last AddNewUser on this instance. EliminaDeConex
    ''' uses SavPc to limit its delete to that PC. On an instance that never ran AddNewUser, SavPc
    ''' is empty and no PC condition is added.
    ''' </summary>
    Dim SavPc As String = ""
    Dim SavIp As String = ""
    ''' <summary>
    ''' The trailing space lets LeeReg append the alias "a " directly to the name.
    ''' </summary>
    Dim tPar04A As String = "Par04A "

    Sub New()
        If SaguComun.Conex.parCualMotor = "3" Then
            tPar04A = SaguComun.Conex.parUtil.Trim & "." & tPar04A
        End If
        strTabla = tPar04A
        strCampos = "*"
        ' wFechaHoy is the construction date as 10-character yyyy-MM-dd text.
        wFechaHoy = String.Format("{0:yyyy-MM-dd}", wFechaRef)
    End Sub
    Sub LeeReg()
        Dim dr As DataRow

        Existe = False
        ' This gives the table the alias a, which the RTrim(a.…) columns refer to, so the fields
        ' receive values without trailing padding.
        strTabla = tPar04A & "a "
        strCampos = "RTrim(a.P04Sys) As P04Sys, " &
                    "RTrim(a.P04User) As P04User, " &
                    "RTrim(a.P04Prog) As P04Prog, " &
                    "P04Ent, " &
                    "P04FechE, " &
                    "P04HoraE, " &
                    "P04Sal, " &
                    "P04FechS, " &
                    "P04HoraS, " &
                    "RTrim(a.P04PC) As P04PC, " &
                    "RTrim(a.P04IP) As P04IP "

        ' No key narrows this read. With P04FechE descending, the fields get a row with the latest
        ' entry date; ties go to the earliest P04HoraE, then to P04User.
        strFiltro = ""

        StrOrden = "Order by P04FechE Desc, P04HoraE, P04User "

        Dt = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
        If Dt.Rows.Count > 0 Then
            Existe = True
            dr = Dt.Rows(0)
            CargarRegistro(dr)
        End If
    End Sub
    Sub CargarRegistro(ByRef dr As DataRow)
        P04SYS = dr("P04SYS")
        P04User = dr("P04User")
        P04Prog = dr("P04Prog")
        P04Ent = dr("P04Ent")
        P04FechE = dr("P04FechE")
        P04HoraE = dr("P04HoraE")
        P04Sal = dr("P04Sal")
        P04FechS = dr("P04FechS")
        P04HoraS = dr("P04HoraS")
        P04PC = dr("P04PC")
        P04IP = dr("P04IP")
    End Sub
    Sub AddNewUser(ByRef pClPar03a As clPar03a, Optional pObj As String = " ")
        Wp03a = pClPar03a
        P04SYS = Wp03a.P03aSYS.Trim.ToUpper
        P04User = Wp03a.P03aUser.Trim.ToUpper
        ' The program name is trimmed, given one trailing space, then cut to 12 characters. "MENU"
        ' becomes "MENU ", a 15-character name keeps its first 12, and the default " " ends as a
        ' single space.
        P04Prog = pObj.Trim & " "
        If P04Prog.Length > 12 Then
            P04Prog = P04Prog.Substring(0, 12)
        End If
        ' A new row marks entry "S" with FechaHoy and the current HH:mm:ss time. The exit flag and
        ' exit time are blank, and the exit date starts equal to the entry date.
        P04Ent = "S"
        P04FechE = SaguComun.Conex.FechaHoy
        P04HoraE = Date.Now.ToString("HH:mm:ss")
        P04Sal = " "
        P04FechS = P04FechE
        P04HoraS = " "
        ' DameIP fills P04PC and P04IP. Each is cut to 20 characters first and only then trimmed
        ' and uppercased, so the stored text can end up shorter than 20.
        DameIP()
        If P04PC.Length > 20 Then
            P04PC = P04PC.Substring(0, 20)
        End If
        P04PC = P04PC.Trim.ToUpper
        If P04IP.Length > 20 Then
            P04IP = P04IP.Substring(0, 20)
        End If
        P04IP = P04IP.Trim.ToUpper

        strTabla = tPar04A
        strCampos = "(P04SYS, " &
                        "P04User, " &
                        "P04Prog, " &
                        "P04Ent, " &
                        "P04FechE, " &
                        "P04HoraE, " &
                        "P04Sal, " &
                        "P04FechS, " &
                        "P04HoraS, " &
                        "P04PC, " &
                        "P04IP)"
        strValores = "('" & P04SYS & "'; " &
                      "'" & P04User & "'; " &
                     "'" & P04Prog & "'; " &
                     "'" & P04Ent & "'; " &
                     "'" & P04FechE & "'; " &
                     "'" & P04HoraE & "'; " &
                     "'" & P04Sal & "'; " &
                     "'" & P04FechS & "'; " &
                     "'" & P04HoraS & "'; " &
                     "'" & P04PC & "'; " &
                     "'" & P04IP & "')"
        ' Kept for a later EliminaDeConex on this same instance.
        SavPc = P04PC
        SavIp = P04IP
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
        Exit Sub
    End Sub
    ''' <summary>
    ''' Deletes this user's rows for the system. The rows are bounded to entry dates up to P04FechE
    ''' only when that field holds exactly 10 characters, and to SavPc only when one was saved.
    ''' </summary>
    Sub EliminaDeConex(ByRef pClPar03a As clPar03a)
        Wp03a = pClPar03a
        P04SYS = Wp03a.P03aSYS.Trim.ToUpper
        P04User = Wp03a.P03aUser.Trim.ToUpper
        strTabla = tPar04A

        strFiltro = "P04SYS='" & P04SYS & "'"
        strFiltro += " AND P04User = '" & P04User & "'"
        If P04FechE.Length = 10 Then
            strFiltro += " AND P04FechE <= '" & P04FechE & "'"
        End If
        If SavPc.Length >= 1 Then
            strFiltro += " AND P04PC = '" & SavPc & "'"
        End If
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)

        'Elimina session' anteriores de todos los PC
        If Wp03a.P03aNIV = 0 Then
            ' In this branch the user condition is dropped, so rows of every user dated before
            ' P04FechE match. If P04FechE is not 10 characters, the filter is just P04SYS.
            strTabla = tPar04A
            strFiltro = "P04SYS='" & P04SYS & "'"
            If P04FechE.Length = 10 Then
                strFiltro += " AND P04FechE < '" & P04FechE & "'"
            End If

            IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
        End If
    End Sub
    ''' <summary>
    ''' Fields are trimmed so a blank one counts as absent. SYS always filters, while User, FechE
    ''' and PC narrow only when non-empty. HoraE and IP are trimmed but not used in the filter. An
    ''' empty User matches every user of the system.
    ''' </summary>
    Sub EliminaReg()
        P04SYS = P04SYS.Trim
        P04User = P04User.Trim
        P04FechE = P04FechE.Trim
        P04HoraE = P04HoraE.Trim
        P04PC = P04PC.Trim
        P04IP = P04IP.Trim

        strTabla = tPar04A
        strFiltro = "P04SYS='" & P04SYS & "'"
        If P04User.Length > 0 Then
            strFiltro += " AND P04User = '" & P04User & "'"
        End If
        If P04FechE.Length > 0 Then
            strFiltro += " AND P04FechE = '" & P04FechE & "'"
        End If
        If P04PC.Length > 0 Then
            strFiltro += " AND P04PC = '" & P04PC & "'"
        End If
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' P04PC gets the host name, and P04IP stays "*" when no address qualifies.
    ''' </summary>
    Sub DameIP()
        Dim savIP As String = " "
        Dim i As Integer = 0
        Dim strHostName As String
        Dim ipEntry As IPHostEntry

        strHostName = Dns.GetHostName()
        P04PC = strHostName.Trim
        P04IP = "*"

        ipEntry = Dns.GetHostEntry(strHostName)
        ' Scans addresses from last to first and keeps the first whose text is 1 to 15 characters
        ' long. Dotted IPv4 text is at most 15 long, so longer IPv6 text is skipped, though short
        ' forms such as ::1 still fit.
        For i = ipEntry.AddressList.Length - 1 To 0 Step -1
            savIP = ipEntry.AddressList(i).ToString
            savIP = savIP.Trim
            If savIP.Length > 0 And savIP.Length <= 15 Then
                P04IP = savIP.Trim
                Exit For
            End If
        Next

    End Sub

End Class
