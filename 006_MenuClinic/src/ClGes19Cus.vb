''' <summary>
''' Holds one Ges19Cus row, keyed by G19Ide and G19Cus, in public fields, and moves it between the
''' database, through SaguComun.Conex, and an in-memory buffer, Dt19Cus. LeeReg and LeeRegCus build
''' a joined query and hand it to LeeComun, which loads the first row through CargarRegistro. The
''' write, update and delete methods build SQL text in strTabla, strCampos, strValores and
''' strFiltro, and report through HayError, TxtError and IOerror. These strings stay set between
''' calls, so a filter of six or more characters left by one method is reused by LeeReg, LeeRegCus
''' and EliminarRegCus. Rows can be staged with AgregarAlDt and saved together by GrabarTodoElDt.
''' </summary>
Public Class ClGes19Cus
    '
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    ''' <summary>
    ''' Buffer of rows read by LeeComun or staged by AgregarAlDt; GrabaReg checks it for duplicates,
    ''' and the Dt methods search and edit it in place.
    ''' </summary>
    Public Dt19Cus As DataTable = Nothing
    ''' <summary>
    ''' Matches from the last Select on Dt19Cus, made by BuscarEnDt or EliminarDelDt.
    ''' </summary>
    Public Dr() As DataRow
    '
    Public Existe As Boolean = False
    ''' <summary>
    ''' HayError marks a rule broken before any write, such as a zero key or a duplicate, while
    ''' IOerror holds the result of the Conex write, update or delete call.
    ''' </summary>
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "clGes19Cus: Customers "

    ' campos del registro
    Public G19Ide As Integer = 0
    Public G19Cus As Integer = 0   ' 1 + D03sUser del Sistema de Seguridad
    Public G19Tim2 As String = "00:00"
    Public G19Tim3 As String = "00:00"
    Public G19Tim4 As String = "00:00"
    Public G19Min2 As Integer = 0
    Public G19Min2a As Integer = 0
    Public G19Min3 As Integer = 0
    Public G19Fact As Integer = 0
    Public G19Step As Integer = 0       ' Si Step = 0 Billing Method
    Public G19Tex0 As String = " "             '  Si Step = 0, Aca Billing Method
    Public G19Tex2 As String = " "
    Public G19User As String = " "
    Public G19FMod As String = ""

    ' Datos adicionales Solo para Consultas
    Public G19Date As String = " "
    Public G19CanCus As Integer = 0
    Public G11NamCus As String = " "


    Sub New()
        strTabla = "" : strCampos = "" : strFiltro = "" : strOrden = ""
    End Sub

    Public Sub LeeReg()

        strTabla = "Ges19Cus a Left Join Ges11 b on b.G11Cod = a.G19Cus "
        strCampos = " a.*, (a.G19Min3-a.G19Min2) as G19Min2A, (Rtrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamCus "
        ' A filter under six characters cannot hold a condition, so it is rebuilt from the nonzero
        ' keys. Each key adds " and ...", and the first five characters, the leading " and ", are
        ' then removed: G19Ide 7 and G19Cus 3 give "a.G19Ide = 7 and a.G19Cus = 3". With both keys
        ' zero the filter stays empty.
        If strFiltro.Length < 6 Then
            strFiltro = ""
            If G19Ide > 0 Then strFiltro += " and a.G19Ide = " & G19Ide
            If G19Cus > 0 Then strFiltro += " and a.G19Cus = " & G19Cus
            If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
        End If
        LeeComun()
    End Sub

    Public Sub LeeRegCus()
        strTabla = "Ges19Cus a Left Join Ges19App b on b.G19Ide = a.G19Ide " &
                   "Left Join Ges11    d on d.G11Cod = a.G19Cus "
        ' The left joins keep a Ges19Cus row that has no Ges19App or Ges11 match, with null in the
        ' joined columns.
        strCampos = "a.*, b.G19Date, b.G19CanCus, 
                     (RTrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamCus "
        If strFiltro.Length < 6 Then
            strFiltro = ""
            If G19Ide > 0 Then strFiltro += " and a.G19Ide = " & G19Ide
            If G19Cus > 0 Then strFiltro += " and a.G19Cus = " & G19Cus
            If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
        End If
        LeeComun()
    End Sub

    Public Sub LeeComun()
        Existe = False
        ' The default order uses alias a, which both LeeReg and LeeRegCus define; an order already
        ' set by the caller is kept.
        If strOrden.Length < 1 Then strOrden = "Order by a.G19Ide, a.G19Cus "
        ' The result replaces Dt19Cus, so any rows staged there earlier are dropped.
        Dt19Cus = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt19Cus.Rows.Count > 0 Then
            Existe = True : CargarRegistro(Dt19Cus.Rows(0))
        End If
    End Sub

    Public Sub LeeCanCus()
        G19CanCus = 0
        ' Overwrites strTabla, strCampos and strFiltro, so a later LeeReg or EliminarRegCus reuses
        ' this G19Ide filter.
        strTabla = "Ges19Cus" : strCampos = "Count(*) as wCanti " : strFiltro = "G19Ide = " & G19Ide
        G19CanCus = SaguComun.Conex.LeerUnDato(strTabla, strCampos, strFiltro)
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G19Ide = wr("G19Ide") : G19Cus = wr("G19Cus")
        G19Tim2 = wr("G19Tim2") : G19Tim3 = wr("G19Tim3") : G19Tim4 = wr("G19Tim4")
        G19Min2 = wr("G19Min2") : G19Min2a = wr("G19Min2a") : G19Min3 = wr("G19Min3")
        G19Fact = wr("G19Fact") : G19Step = wr("G19Step")
        G19Tex0 = wr("G19Tex0") : G19Tex2 = wr("G19Tex2")
        G19User = wr("G19User") : G19FMod = wr("G19FMod")
        ' A row without G19Date or G19CanCus, or with null there, raises an error here, and the
        ' catch sets the defaults.
        Try
            G19Date = wr("G19Date") : G19CanCus = wr("G19CanCus")
        Catch ex As Exception
            G19Date = " " : G19CanCus = 0
        End Try
        Try
            G11NamCus = wr("G11NamCus")
        Catch ex As Exception
            wr("G11NamCus") = " "
            G11NamCus = " "
        End Try
    End Sub

    Public Sub GrabaReg()
        HayError = False
        ' A zero in either key is refused before any lookup or database work.
        If G19Ide = 0 Or G19Cus = 0 Then
            HayError = True : TxtError = "ClGes19Cus: Error, G19Ide: " & G19Ide.ToString & ", G19Cus: " & G19Cus.ToString & ", Can't be zero" : Exit Sub
        End If

        ' BuscarEnDt overwrites strFiltro and, on a match, reloads the fields from the buffered
        ' row.
        BuscarEnDt()
        If Existe Then
            HayError = True : TxtError = "ClGes19Cus: Error, G19Ide: " & G19Ide.ToString & ", G19Cus: " & G19Cus.ToString & ", Duplicate" : Exit Sub
        End If

        ' Busca Billing Method
        SaguComun.ClinDTMem.wg03s.Buscar_Step_Texto(G19Step, G19Tex0)

        ' The audit user and date are set just before the values are built, so any G19User or
        ' G19FMod set by the caller is replaced.
        PonAuditoria()
        strTabla = "Ges19Cus"
        strCampos = "(G19Ide, G19Cus, G19Tim2, G19Tim3, G19Tim4, G19Min2, G19Min2a, G19Min3, G19Fact, G19Step, " &
                                     "G19Tex0, G19Tex2, G19User, G19FMod)"
        strValores = "(" & G19Ide & "; " & G19Cus & "; '" & SqlTxt(G19Tim2) & "'; '" & SqlTxt(G19Tim3) & "'; '" & SqlTxt(G19Tim4) & "'; " & G19Min2 & "; " & G19Min2a & "; " & G19Min3 & "; " &
                            G19Fact & "; " & G19Step & "; '" & SqlTxt(G19Tex0) & "'; '" & SqlTxt(G19Tex2) & "'; '" & SqlTxt(G19User) & "'; '" & SqlTxt(G19FMod) & "')"
        ' Values are joined with ';' and then every ';' outside quoted text becomes ','. A
        ' semicolon inside a text field is stored as typed.
        strValores = Separadores(strValores)
        ' IOerror takes the result of WritDatos; HayError stays False on this path.
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Updates every non-key column of the row that matches both keys; the keys themselves cannot
    ''' be changed here.
    ''' </summary>
    Public Sub ModificarReg()
        SaguComun.ClinDTMem.wg03s.Buscar_Step_Texto(G19Step, G19Tex0)
        PonAuditoria()
        strTabla = "Ges19Cus"
        strValores = "G19Tim2 = '" & SqlTxt(G19Tim2) & "'; G19Tim3 = '" & SqlTxt(G19Tim3) & "'; G19Tim4 = '" & SqlTxt(G19Tim4) & "'; G19Min2 = " & G19Min2 &
                     "; G19Min2a = " & G19Min2a & "; G19Min3 = " & G19Min3 & "; G19Fact = " & G19Fact &
                     "; G19Step = " & G19Step & "; G19Tex0 = '" & SqlTxt(G19Tex0) & "'; G19Tex2 = '" & SqlTxt(G19Tex2) & "'; G19User = '" & SqlTxt(G19User) & "'; G19FMod = '" & SqlTxt(G19FMod) & "'"
        ' The filter is always built from the keys, so a filter left by an earlier call is not used.
        strFiltro = "G19IDE = " & G19Ide & " and G19Cus = " & G19Cus
        ModificarInterno()
    End Sub

    ''' <summary>
    ''' strTabla, strValores and strFiltro must already be set, as ModificarReg does.
    ''' </summary>
    Public Sub ModificarInterno()
        IOerror = False
        ' Outside quoted text, commas, including decimal commas, become dots and the ';'
        ' separators become commas; quoted text is kept as typed.
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminarRegCus()
        strTabla = "Ges19Cus"
        ' A filter of six or more characters left by an earlier call is kept. Otherwise the delete
        ' covers every row of G19Ide, or a single customer when G19Cus is nonzero.
        If strFiltro.Length < 6 Then
            strFiltro = "G19Ide = " & G19Ide
            If G19Cus > 0 Then strFiltro += " and G19Cus = " & G19Cus
        End If
        EliminarComun()
    End Sub


    Public Sub EliminarComun()
        ' A filter under six characters is skipped, so no delete runs without a condition; IOerror
        ' then keeps its previous value.
        If strFiltro.Length < 6 Then Exit Sub
        IOerror = False
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Needs a Dt19Cus read by LeeReg or LeeRegCus so that the G11NamCus column exists. No
    ''' duplicate check is made, and AcceptChanges marks the new row Unchanged.
    ''' </summary>
    Public Sub AgregarAlDt()
        HayError = False
        Dim wNew As DataRow
        wNew = Dt19Cus.NewRow
        wNew("G19Ide") = G19Ide : wNew("G19Cus") = G19Cus
        wNew("G19Tim2") = G19Tim2 : wNew("G19Tim3") = G19Tim3 : wNew("G19Tim4") = G19Tim4
        wNew("G19Min2") = G19Min2 : wNew("G19Min2a") = G19Min2a : wNew("G19Min3") = G19Min3
        wNew("G19Fact") = G19Fact : wNew("G19Step") = G19Step
        wNew("G19Tex0") = G19Tex0 : wNew("G19Tex2") = G19Tex2
        wNew("G19User") = G19User : wNew("G19FMod") = G19FMod
        ' Auxiliares
        wNew("G11NamCus") = G11NamCus
        Dt19Cus.Rows.Add(wNew) : Dt19Cus.AcceptChanges()
    End Sub

    Public Sub GrabarTodoElDt()
        HayError = False
        If Dt19Cus Is Nothing Then Exit Sub
        If Dt19Cus.Rows.Count < 1 Then Exit Sub
        ' G19Ide is not taken from each row. The current G19Ide field is used for every insert, so
        ' set it first. Dt19Cus is set aside while saving, so GrabaReg does not find each row in
        ' the buffer itself, and an error of any row reaches the caller.
        Dim wDt As DataTable = Dt19Cus, wHayError As Boolean = False, wIOerror As Boolean = False
        Dt19Cus = Nothing
        For Each wr In wDt.Rows
            G19Cus = wr("G19Cus")
            G19Tim2 = wr("G19Tim2") : G19Tim3 = wr("G19Tim3") : G19Tim4 = wr("G19Tim4")
            G19Min2 = wr("G19Min2") : G19Min2a = wr("G19Min2a") : G19Min3 = wr("G19Min3")
            G19Fact = wr("G19Fact") : G19Step = wr("G19Step")
            G19Tex0 = wr("G19Tex0") : G19Tex2 = wr("G19Tex2")
            G19User = wr("G19User") : G19FMod = wr("G19FMod")
            GrabaReg()
            wHayError = wHayError Or HayError : wIOerror = wIOerror Or IOerror
        Next
        Dt19Cus = wDt
        HayError = wHayError : IOerror = wIOerror
    End Sub

    ''' <summary>
    ''' Rewrites G19Ide in every buffered row but not the G19Ide field, which is what GrabarTodoElDt
    ''' uses for its inserts.
    ''' </summary>
    Public Sub MoveNewIde(pNewIde As Integer)
        HayError = False
        If Dt19Cus Is Nothing Then Exit Sub
        If Dt19Cus.Rows.Count < 1 Then Exit Sub
        For Each wr In Dt19Cus.Rows
            wr("G19Ide") = pNewIde
        Next
        Dt19Cus.AcceptChanges()
    End Sub


    Public Sub EliminarDelDt()
        Existe = False
        If Dt19Cus Is Nothing Then Exit Sub
        If Dt19Cus.Rows.Count < 1 Then Exit Sub
        ' Only the first matching row is removed, and AcceptChanges drops it from the table.
        strFiltro = "G19Ide = " & G19Ide & " and G19Cus = " & G19Cus
        Dr = Dt19Cus.Select(strFiltro)
        If Dr.Length > 0 Then
            Dr(0).Delete() : Existe = True : Dt19Cus.AcceptChanges()
        End If
    End Sub
    ''' <summary>
    ''' Searches only the buffer, never the database; on a match the fields are loaded from that
    ''' row.
    ''' </summary>
    Public Sub BuscarEnDt()
        Existe = False
        If Dt19Cus Is Nothing Then Exit Sub
        If Dt19Cus.Rows.Count < 1 Then Exit Sub
        strFiltro = "G19Ide = " & G19Ide & " and G19Cus = " & G19Cus
        Dr = Dt19Cus.Select(strFiltro)
        If Dr.Length > 0 Then Existe = True : CargarRegistro(Dr(0))
    End Sub

    Public Sub PonAuditoria()
        G19User = SaguComun.SegSagu.Wp03a.P03aNombre.Trim
        ' A 25-character name keeps its first 20 characters.
        If G19User.Length > 20 Then G19User = G19User.Substring(0, 20)
        G19FMod = SaguComun.ClinDTMem.wg00.G00Hoy
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text stays inside its SQL quotes: it's becomes it''s.
    ''' </summary>
    Private Function SqlTxt(p As String) As String
        Return Replace(p, "'", "''")
    End Function

End Class
