''' <summary>
''' Keeps Par05Fac rows keyed by P05Sys, P05Usr and P05Cia. Each row carries P05fSuc, P05fDiv,
''' P05fCaj, the numbers P05fNom and P05fVen, and single-character Inv, Fac and CxC flags that
''' default to "N". LeeReg loads the matching rows into Dt05f and copies the first into the fields.
''' Ubicar_Cia then searches that cached table in memory for one P05Cia, so it depends on an earlier
''' LeeReg. GrabaReg, UpdateReg and EliminaReg write from the fields and leave Conex's result in
''' IOerror. GrabaReg and UpdateReg stamp P05fFehM with FechaHoy first.
''' </summary>
Public Class clPar05Fac
    Dim strTabla, strCampos, strValores, strFiltro, strOrden As String
    ''' <summary>
    ''' Holds the rows matched by Ubicar_Cia's in-memory Select.
    ''' </summary>
    Dim wr() As DataRow
    Public Dt05f As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    ''' <summary>
    ''' Ubicar_Cia sets this to a not-found message naming the Cia, and clears it on a match.
    ''' </summary>
    Public TxtError As String = ""

    Public P05Sys As String = ""
    Public P05Usr As String = ""
    Public P05Cia As Integer = 0
    Public P05fSuc As Integer = 0
    Public P05fDiv As Integer = 0
    Public P05fCaj As String = "CAJ"
    Public P05fNom As Integer = 0
    Public P05fVen As Integer = 0
    Public P05fInv0 As String = "N" : Public P05fInv1 As String = "N" : Public P05fInv2 As String = "N"
    Public P05fInv3 As String = "N" : Public P05fInv4 As String = "N" : Public P05fInv5 As String = "N"
    Public P05fFac0 As String = "N" : Public P05fFac1 As String = "N" : Public P05fFac2 As String = "N"
    Public P05fFac3 As String = "N" : Public P05fFac4 As String = "N"
    Public P05fCxC0 As String = "N" : Public P05fCxC1 As String = "N" : Public P05fCxC2 As String = "N"
    Public P05fCxC3 As String = "N" : Public P05fCxC4 As String = "N"
    Public P05fFehM As String = " "

    Public C01Nom As String = ""
    Dim tPar05F As String = "Par05Fac "

    Sub New()
        ' When parCualMotor is 3 the table name is prefixed by the trimmed parUtil value and a
        ' dot.
        If SaguComun.Conex.parCualMotor = 3 Then
            tPar05F = SaguComun.Conex.parUtil.Trim & "." & tPar05F
        End If
        strTabla = tPar05F
        strCampos = "*"
    End Sub

    Sub LeeReg()
        Dim dr As DataRow

        ' Trimmed so that a blank SYS or Usr is left out of the filter rather than matched as
        ' blanks.
        P05Sys = P05Sys.Trim
        P05Usr = P05Usr.Trim
        Existe = False
        strTabla = tPar05F
        strCampos = "*"
        strFiltro = ""
        ' Each condition starts with a five-character connector, " And " or " AND ". Any key left
        ' blank or 0 adds nothing.
        If P05Sys.Length > 0 Then
            strFiltro += " And P05Sys='" & P05Sys & "'"
        End If
        If P05Usr.Length > 0 Then
            strFiltro += " And P05Usr='" & P05Usr & "'"
        End If
        If P05Cia > 0 Then
            strFiltro += " AND P05Cia=" & P05Cia
        End If
        If P05fSuc > 0 Then
            strFiltro += " AND P05fSuc=" & P05fSuc
        End If
        If P05fDiv > 0 Then
            strFiltro += " AND P05fDiv=" & P05fDiv
        End If
        ' Drops the first condition's leading connector. Sys "X" and Cia 3 give " And P05Sys='X'
        ' AND P05Cia=3", which becomes "P05Sys='X' AND P05Cia=3". With no condition, LeerDatos
        ' receives an empty filter.
        If strFiltro.Length > 5 Then
            strFiltro = strFiltro.Remove(0, 5)

        End If

        strOrden = "Order by P05Sys, P05Usr, P05Cia "


        ' Dt05f keeps every returned row in Sys, Usr, Cia order. Leaving P05Cia at 0 loads all Cia
        ' rows of the user, for Ubicar_Cia to search later.
        Dt05f = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt05f.Rows.Count > 0 Then
            Existe = True
            dr = Dt05f.Rows(0)
            CargarRegistro(dr)
        End If
    End Sub
    ''' <summary>
    ''' Called by both LeeReg and Ubicar_Cia. Each column converts to its field's type, so no column
    ''' read may be null.
    ''' </summary>
    Sub CargarRegistro(ByRef dr As DataRow)
        P05Sys = dr("P05Sys")
        P05Usr = dr("P05Usr")
        P05Cia = dr("P05Cia")
        P05fSuc = dr("P05fSuc")
        P05fDiv = dr("P05fDiv")
        P05fCaj = dr("P05fCaj")
        P05fNom = dr("P05fNom")
        P05fVen = dr("P05fVen")
        P05fInv0 = dr("P05fInv0") : P05fInv1 = dr("P05fInv1") : P05fInv2 = dr("P05fInv2")
        P05fInv3 = dr("P05fInv3") : P05fInv4 = dr("P05fInv4") : P05fInv5 = dr("P05fInv5")
        P05fFac0 = dr("P05fFac0") : P05fFac1 = dr("P05fFac1") : P05fFac2 = dr("P05fFac2")
        P05fFac3 = dr("P05fFac3") : P05fFac4 = dr("P05fFac4")
        P05fCxC0 = dr("P05fCxC0") : P05fCxC1 = dr("P05fCxC1") : P05fCxC2 = dr("P05fCxC2")
        P05fCxC3 = dr("P05fCxC3") : P05fCxC4 = dr("P05fCxC4")
        P05fFehM = dr("P05fFehM")
    End Sub
    Sub GrabaReg()
        P05fFehM = SaguComun.Conex.FechaHoy

        strTabla = tPar05F
        ' The column and value lists hold the same 25 entries in the same order, so both must
        ' change together. Numbers go bare and text quoted, joined with semicolons before
        ' Separadores.
        strCampos = "(P05Sys, " &
                            "P05Usr, " &
                            "P05Cia, " &
                             "P05fSuc, " &
                             "P05fDiv, " &
                             "P05fCaj, " &
                             "P05fNom, " &
                             "P05fVen, " &
                             "P05fInv0, P05fInv1, P05fInv2, P05fInv3, P05fInv4, P05fInv5, " &
                             "P05fFac0, P05fFac1, P05fFac2, P05fFac3, P05fFac4, " &
                             "P05fCxC0, P05fCxC1, P05fCxC2, P05fCxC3, P05fCxC4, " &
                             "P05fFehM)"
        strValores = "('" & P05Sys & "'; " &
                            "'" & P05Usr & "'; " &
                             P05Cia & "; " &
                             P05fSuc & "; " &
                             P05fDiv & "; " &
                            "'" & P05fCaj & "'; " &
                             P05fNom & "; " &
                             P05fVen & "; " &
                            "'" & P05fInv0 & "'; " & "'" & P05fInv1 & "'; " & "'" & P05fInv2 & "'; " &
                            "'" & P05fInv3 & "'; " & "'" & P05fInv4 & "'; " & "'" & P05fInv5 & "'; " &
                            "'" & P05fFac0 & "'; " & "'" & P05fFac1 & "'; " & "'" & P05fFac2 & "'; " &
                            "'" & P05fFac3 & "'; " & "'" & P05fFac4 & "'; " &
                            "'" & P05fCxC0 & "'; " & "'" & P05fCxC1 & "'; " & "'" & P05fCxC2 & "'; " &
                            "'" & P05fCxC3 & "'; " & "'" & P05fCxC4 & "'; " &
                            "'" & P05fFehM & "')"
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    ''' <summary>
    ''' Rewrites every non-key column plus the date stamp. Only P05Sys, P05Usr and P05Cia select the
    ''' row, so P05fSuc and P05fDiv are new values here, not filters as in LeeReg.
    ''' </summary>
    Sub UpdateReg()
        P05fFehM = SaguComun.Conex.FechaHoy
        strTabla = tPar05F
        strValores = "P05fSuc= " & P05fSuc &
                    "; P05fDiv= " & P05fDiv &
                    "; P05fCaj='" & P05fCaj & "'" &
                    "; P05fNom= " & P05fNom &
                    "; P05fVen= " & P05fVen &
                    "; P05fInv0= '" & P05fInv0 & "'" &
                    "; P05fInv1= '" & P05fInv1 & "'" &
                    "; P05fInv2= '" & P05fInv2 & "'" &
                    "; P05fInv3= '" & P05fInv3 & "'" &
                    "; P05fInv4= '" & P05fInv4 & "'" &
                    "; P05fInv5= '" & P05fInv5 & "'" &
                    "; P05fFac0= '" & P05fFac0 & "'" &
                    "; P05fFac1= '" & P05fFac1 & "'" &
                    "; P05fFac2= '" & P05fFac2 & "'" &
                    "; P05fFac3= '" & P05fFac3 & "'" &
                    "; P05fFac4= '" & P05fFac4 & "'" &
                    "; P05fCxC0= '" & P05fCxC0 & "'" &
                    "; P05fCxC1= '" & P05fCxC1 & "'" &
                    "; P05fCxC2= '" & P05fCxC2 & "'" &
                    "; P05fCxC3= '" & P05fCxC3 & "'" &
                    "; P05fCxC4= '" & P05fCxC4 & "'" &
                    "; P05fFehM= '" & P05fFehM & "' "

        strFiltro = "P05Sys = '" & P05Sys & "' and " &
                    "P05Usr = '" & P05Usr & "' and " &
                    "P05Cia =  " & P05Cia
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' Uses the exact three-part key with no wildcard, so a P05Cia of 0 matches only rows stored
    ''' with 0.
    ''' </summary>
    Sub EliminaReg()
        strTabla = tPar05F
        strFiltro = "P05Sys='" & P05Sys & "' AND " &
                    "P05Usr='" & P05Usr & "' AND " &
                    "P05Cia=" & P05Cia
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Existe and TxtError are preset to the not-found result, so the early exits for a missing or
    ''' empty Dt05f report it. Only rows cached by the last LeeReg are searched, and the first with
    ''' that P05Cia is loaded into the fields.
    ''' </summary>
    Sub Ubicar_Cia(pCia As Integer)
        Existe = False
        TxtError = "No Tiene acceso a la Cia.: " & pCia.ToString
        If Dt05f Is Nothing Then
            Exit Sub
        End If
        If Dt05f.Rows.Count < 1 Then
            Exit Sub
        End If

        strFiltro = "P05Cia = " & pCia
        wr = Dt05f.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro(wr(0))
        End If
    End Sub

End Class
