' Reads, inserts, updates and deletes client rows of the Inv35Clt table through the shared Conex
' helper, using the public I35 fields as a single record buffer. LeeReg builds a filter from
' whichever key fields are set, fills Dt35 with every match and copies the first row into the
' fields. GrabaReg and ModificarReg go the other way, turning the fields into SQL text after
' apostrophes in text fields become '|'. The str* fields keep the last table, columns, values,
' filter and order sent, and IOerror keeps the result of the last write, update or delete.
Imports SaguFact

Public Class clInv35c

    Public strTabla, strCampos, strValores, strFiltro, strOrden, strLibre As String
    Dim strFilNam As String
    Public Dt35 As DataTable = Nothing
    Dim wr As DataRow()
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Dim PrgTitulo As String = "clInv35c: Mant. de Clientes "
    Dim wDate As Date

    Public I35IdeR As Integer = 0
    Public I35Cia As Integer = 0
    Public I35Age As Integer = 0
    Public I35Doc As Integer = 0
    Public I35Que As Integer = 0
    Public I35Aut As Integer = 0
    Public I35Odc As String = " "
    Public I35Tx1 As String = " "
    Public I35Tx2 As String = " "
    Public I35Tx3 As String = " "
    Public I35Clt As Integer = 0
    Public I35Nam As String = " "
    Public I35Dcm As String = " "
    Public I35Di1 As String = " "
    Public I35Di2 As String = " "
    Public I35Tlf As String = " "
    Public I35Rf1 As String = " "
    Public I35Rf2 As Integer = 0
    Public I35Rf3 As Integer = 0
    Public I35Nit As String = " "

    ''' <summary>
    ''' The trailing space lets LeeReg append the alias directly, giving "Inv35Clt a "; when
    ''' parCualMotor is 3 the constructor prefixes the trimmed P01LInvD value and a dot.
    ''' </summary>
    Private tInv35c As String = "Inv35Clt "
    Public Sub New()
        If Conex.parCualMotor = 3 Then tInv35c = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv35c
    End Sub
    Public Sub LeeReg()
        Existe = False
        strTabla = tInv35c + "a "
        strCampos = "a.*"
        Arma_Filtro()
        strOrden = "Order By I35Nam, I35Clt "
        Dt35 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Dt35 keeps every matching row for the caller, but only the first, in name then client
        ' order, is loaded into the fields; with no match Existe stays False and the fields keep
        ' their old values.
        If Dt35.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt35.Rows(0))
        End If
    End Sub
    Sub CargarRegistro(ByRef wr As DataRow)
        I35IdeR = wr("I35IdeR")
        I35Cia = wr("I35Cia")
        I35Age = wr("I35Age")
        I35Doc = wr("I35Doc")
        I35Que = wr("I35Que")
        I35Aut = wr("I35Aut")
        I35Odc = wr("I35Odc")
        I35Tx1 = wr("I35Tx1")
        I35Tx2 = wr("I35Tx2")
        I35Tx3 = wr("I35Tx3")
        I35Clt = wr("I35Clt")
        I35Nam = wr("I35Nam")
        I35Dcm = wr("I35Dcm")
        I35Di1 = wr("I35Di1")
        I35Di2 = wr("I35Di2")
        I35Tlf = wr("I35Tlf")
        I35Rf1 = wr("I35Rf1")
        I35Rf2 = wr("I35Rf2")
        I35Rf3 = wr("I35Rf3")
        I35Nit = wr("I35Nit")
    End Sub
    Sub GrabaReg()
        ' Each text value lands between single quotes in strValores, so an apostrophe would close
        ' the literal early; it is swapped for '|' here and in LimpiaTextos, and the stored text
        ' keeps the '|'.
        I35Nam = Replace(I35Nam, "'", "|")
        I35Dcm = Replace(I35Dcm, "'", "|")
        I35Di1 = Replace(I35Di1, "'", "|")
        I35Di2 = Replace(I35Di2, "'", "|")
        LimpiaTextos()
        PonAuditoria()
        strTabla = tInv35c
        strCampos = "(I35IdeR, I35Cia, I35Age, I35Doc, I35Que, I35Aut, I35Odc, " _
                 + " I35Tx1, I35Tx2, I35Tx3, I35Clt, I35Nam, I35Dcm, I35Di1," _
                 + "I35Di2, I35Tlf, I35Rf1, I35Rf2, I35Rf3, I35Nit)"
        ' Numbers go in unquoted and text quoted, in the same order as the column list in
        ' strCampos.
        strValores = "(" & I35IdeR & "; " & I35Cia & "; " & I35Age & "; " & I35Doc & "; " & I35Que & "; " & I35Aut & _
                     "; '" + I35Odc & "'; '" + I35Tx1 & "'; '" + I35Tx2 & "'; '" + I35Tx3 & _
                     "'; " & I35Clt & "; '" + I35Nam & "'; '" + I35Dcm & "'; '" + I35Di1 & _
                     "'; '" + I35Di2 & "'; '" + I35Tlf & "'; '" + I35Rf1 & "'; " & I35Rf2 & _
                     "; " & I35Rf3 & "; '" + I35Nit & "')"
        ' Fields are joined with ';' so any comma outside quoted text can first become '.', and only
        ' then does ';' become the real separator. Text such as "Perez, Juan" is stored as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub ModificarReg()
        I35Nam = Replace(I35Nam, "'", "|")
        I35Dcm = Replace(I35Dcm, "'", "|")
        I35Di1 = Replace(I35Di1, "'", "|")
        I35Di2 = Replace(I35Di2, "'", "|")
        LimpiaTextos()
        ' Keeps the quoted name literal from being empty if the name is Nothing.
        If I35Nam Is Nothing Then I35Nam = " "
        PonAuditoria()
        strTabla = tInv35c
        ' Company, branch, document and client appear only in strFiltro, so they select the rows
        ' and are never overwritten.
        strValores = "I35IdeR = " & I35IdeR & "; I35Que = " & I35Que & "; I35Aut = " & I35Aut & _
                     "; I35Odc = '" + I35Odc & "'; I35Tx1 = '" + I35Tx1 & "'; I35Tx2 = '" + I35Tx2 & _
                     "'; I35Tx3 = '" + I35Tx3 & "'; I35Nam = '" + I35Nam & "'; I35Dcm = '" + I35Dcm & _
                     "'; I35Di1 = '" + I35Di1 & "'; I35Di2 = '" + I35Di2 & "'; I35Tlf = '" + I35Tlf & _
                     "'; I35Rf1 = '" + I35Rf1 & "'; I35Rf2 = " & I35Rf2 & "; I35Rf3 = " & I35Rf3 & _
                     "; I35Nit = '" + I35Nit & "'"
        strFiltro = "I35Cia = " & I35Cia & " and I35Age = " & I35Age & " and I35Doc = " & I35Doc _
                  & " and I35Clt = " & I35Clt
        Modificar()
    End Sub
    Private Sub LimpiaTextos()
        I35Odc = Replace(I35Odc, "'", "|")
        I35Tx1 = Replace(I35Tx1, "'", "|")
        I35Tx2 = Replace(I35Tx2, "'", "|")
        I35Tx3 = Replace(I35Tx3, "'", "|")
        I35Tlf = Replace(I35Tlf, "'", "|")
        I35Rf1 = Replace(I35Rf1, "'", "|")
        I35Nit = Replace(I35Nit, "'", "|")
    End Sub
    ''' <summary>
    ''' Because strValores passes through Separadores here, a caller that fills it directly should
    ''' separate assignments with ';' as ModificarReg does.
    ''' </summary>
    Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Private Sub Eliminar_Reg()
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Uses the same precedence as LeeReg, so with I35Doc and I35IdeR both zero the delete spans
    ''' the company, narrowed only by branch, client or a name pattern.
    ''' </summary>
    Public Sub Eliminar_Doc()
        strTabla = tInv35c
        Arma_Filtro()
        Eliminar_Reg()
    End Sub
    Public Sub Eliminar_Clt(ByVal pClt As Integer)
        strTabla = tInv35c
        ' Only the client number is filtered, so that client's rows in every company and branch
        ' are deleted.
        strFiltro = "I35Clt = " & pClt
        Eliminar_Reg()
    End Sub
    Public Sub PonAuditoria()
    End Sub
    ''' <summary>
    ''' Filter precedence is document within company and branch, then internal id, then company with optional branch and
    ''' client.
    ''' </summary>
    Private Sub Arma_Filtro()
        If I35Doc > 0 Then
            strFiltro = "I35Cia = " & I35Cia & " and I35Age = " & I35Age & " and I35Doc = " & I35Doc
        Else
            If I35IdeR > 0 Then
                strFiltro = "I35IdeR = " & I35IdeR
            Else
                strFiltro = "I35CIA = " & I35Cia
                If I35Age > 0 Then strFiltro += " and I35Age = " & I35Age
                If I35Clt > 0 Then strFiltro += " and I35Clt = " & I35Clt
                ' In practice only a lone company term is this short: "I35CIA = 1" is 10
                ' characters, while adding " and I35Age = 2" gives 25, so a name pattern is added
                ' only when neither branch nor client narrowed the filter.
                If strFiltro.Length < 20 Then Arma_Filtro_Nombre()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns the trimmed, uppercased name into a LIKE clause: one character or a trailing '*' gives
    ''' a prefix match ("ABC*" becomes 'ABC%'), a leading '*' gives a suffix match, and anything
    ''' else matches anywhere. A blank name adds nothing.
    ''' </summary>
    Private Sub Arma_Filtro_Nombre()
        Dim nwNam As String = Replace(I35Nam.Trim.ToUpper, "'", "|")
        strFilNam = ""
        If nwNam.Length < 1 Then Exit Sub
        If nwNam.Length = 1 Then
            strFilNam = " And I35Nam Like '" + nwNam + "%'"
            GoTo PonFiltro
        End If
        If nwNam.Substring(0, 1) = "*" Then
            nwNam = nwNam.Remove(0, 1)
            strFilNam = " And I35Nam Like '%" + nwNam + "'"
            GoTo PonFiltro
        End If
        If nwNam.Substring(nwNam.Length - 1, 1) = "*" Then
            nwNam = nwNam.Remove(nwNam.Length - 1, 1)
            strFilNam = " And I35Nam Like '" + nwNam + "%'"
            GoTo PonFiltro
        End If
        strFilNam = " And I35Nam Like '%" + nwNam + "%'"
PonFiltro:
        strFiltro += strFilNam
    End Sub
End Class
