''' <summary>
''' Reads and maintains Par03C rows keyed by P03cSYS, P03cUSER, P03cCia, P03cSuc and P03cDiv, and
''' holds one row's columns in the public fields. A caller sets the key fields and calls LeeReg.
''' LeeReg queries through SaguComun.Conex, keeps every returned row in Dt03c, sets Existe, and
''' copies the first row into the fields through CargarRegistro. GrabaReg, UpdateReg and EliminaReg
''' build their statement parts from the current fields and store Conex's result in IOerror. Every
''' method rebuilds the private str fields as shared scratch on each call.
''' </summary>
Public Class clPar03c
    Dim strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public Dt03c As DataTable = Nothing
    Public Existe As Boolean = False

    Public IOerror As Boolean
    Public P03cSYS As String = ""
    Public P03cUser As String = ""
    Public P03cCia As Integer = 0
    Public P03cSuc As Integer = 0
    Public P03cDiv As Integer = 0
    Public P03cCaj As String = " "
    Public P03cCod As Integer = 0
    Public P03cFehInc As String = " "
    Dim tPar03C As String = "Par03C "

    Sub New()
        ' When parCualMotor is 3 the table becomes the trimmed parUtil value, a dot, then Par03C.
        ' Any other value leaves the bare name.
        If SaguComun.Conex.parCualMotor = 3 Then
            tPar03C = SaguComun.Conex.parUtil.Trim & "." & tPar03C
        End If
        strTabla = tPar03C
        strCampos = "*"
    End Sub
    Sub LeeReg()
        Dim dr As DataRow

        Existe = False
        strTabla = tPar03C
        strCampos = "*"
        ' SYS and USER always filter. Cia, Suc and Div are added only when above 0, so 0 acts as
        ' "any". With Cia 2 and Suc and Div 0 the filter ends in "AND P03cCia=2".
        strFiltro = "P03cSYS='" & P03cSYS & "' AND " &
                    "P03cUSER='" & P03cUser & "'"
        If P03cCia > 0 Then
            strFiltro += " AND P03cCia=" & P03cCia
        End If
        If P03cSuc > 0 Then
            strFiltro += " AND P03cSuc=" & P03cSuc
        End If
        If P03cDiv > 0 Then
            strFiltro += " AND P03cDiv=" & P03cDiv
        End If
        strOrden = "Order by P03cSYS, P03cUSER, P03cCia, P03cSuc, P03cDiv"

        Dt03c = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt03c.Rows.Count > 0 Then
            Existe = True
            dr = Dt03c.Rows(0)
            CargarRegistro(dr)
        End If
    End Sub
    ''' <summary>
    ''' Each column is converted to its field's type on assignment, so every column read must be
    ''' non-null.
    ''' </summary>
    Sub CargarRegistro(ByRef dr As DataRow)
        P03cSYS = dr("P03cSYS")
        P03cUser = dr("P03cUSER")
        P03cCia = dr("P03cCia")
        P03cSuc = dr("P03cSuc")
        P03cDiv = dr("P03cDiv")
        P03cCaj = dr("P03cCaj")
        P03cCod = dr("P03cCod")
        P03cFehInc = dr("P03cFehInc")
    End Sub
    Sub GrabaReg()
        ' The entry date comes from Conex.FechaHoy at insert time and replaces whatever the caller
        ' set.
        P03cFehInc = SaguComun.Conex.FechaHoy

        strTabla = tPar03C
        strCampos = "(P03cSYS, P03cUSER, P03cCia, P03cSuc, P03cDiv, P03cCaj, P03cCod, P03cFehInc)"
        ' Values follow the column list's order, with text quoted and numbers bare. They are
        ' joined with semicolons and passed through Separadores before WritDatos.
        strValores = "('" & P03cSYS & "'; " &
                            "'" & P03cUser & "'; " &
                             P03cCia & "; " &
                             P03cSuc & "; " &
                             P03cDiv & "; " &
                            "'" & P03cCaj & "'; " &
                             P03cCod & "; " &
                            "'" & P03cFehInc & "')"
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Sub UpdateReg()
        strTabla = tPar03C
        ' Only P03cCaj and P03cCod change. All five key fields must match exactly, so here a 0
        ' matches only rows stored with 0, unlike in LeeReg.
        strValores = "P03cCaj='" & P03cCaj & "'" &
                    "; P03cCod=" & P03cCod
        strFiltro = "P03cSYS='" & P03cSYS & "' and " &
                    "P03cUSER='" & P03cUser & "' and " &
                    "P03cCia=" & P03cCia & " and " &
                    "P03cSuc=" & P03cSuc & " and " &
                    "P03cDiv=" & P03cDiv
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Sub EliminaReg()
        strTabla = tPar03C
        ' This uses the same optional-key rule as LeeReg. With Cia, Suc and Div all 0, the filter
        ' covers every row of that SYS and USER.
        strFiltro = "P03cSYS='" & P03cSYS & "' AND " &
                    "P03cUSER='" & P03cUser & "'"
        If P03cCia > 0 Then
            strFiltro += " AND P03cCia=" & P03cCia
        End If
        If P03cSuc > 0 Then
            strFiltro += " AND P03cSuc=" & P03cSuc
        End If
        If P03cDiv > 0 Then
            strFiltro += " AND P03cDiv=" & P03cDiv
        End If

        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
End Class
