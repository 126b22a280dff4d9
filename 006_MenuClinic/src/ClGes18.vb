''' <summary>
''' Two record classes read and write rows of the Ges18Hi3 and Ges18Hi4 tables by building SQL
''' fragments in public string fields and passing them to Conex.LeerDatos, WritDatos, UpdaDatos and
''' DeltDatos. Each class holds one row in its public fields. LeeReg, and in ClGes18Hi4 also
''' Lee_App, fills a DataTable and copies its first row into those fields through CargarRegistro.
''' GrabaReg, Modificar3/Modificar4 and EliminaReg build their SQL from the current field values,
''' stamping the user and modification columns through PonAuditoria first. BuscarEnDt_Codigo
''' searches the already loaded table in memory, so a load must come before it.
''' </summary>
Public Class ClGes18Hi3
    '=====================================================================
    '12/10/22: Objetivos de Historia
    '=====================================================================
    Dim tGes18Hi3 As String = "Ges18Hi3 "
    ''' <summary>
    ''' Holds the rows from the last LeeReg; BuscarEnDt_Codigo returns without a match while it is
    ''' Nothing or empty.
    ''' </summary>
    Public Dt3 As DataTable = Nothing
    Private dr() As DataRow
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    ''' <summary>
    ''' Every method overwrites this field, but LeeReg leaves the previous value in place when
    ''' G18H3Cus is 0, so it is empty only on a fresh instance.
    ''' </summary>
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String = ""
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean
    Public TxtError As String
    ''' <summary>
    ''' When True, LeeReg ignores the Ct1, Ct2 and Ct3 values and instead keeps only rows whose
    ''' G18H3Ct3 is above zero.
    ''' </summary>
    Public Solo_Goals As Boolean = False

    ''' <summary>
    ''' With G18H3Ct1..Ct3 these four integers form the key used by Modificar3 and
    ''' BuscarEnDt_Codigo; LeeReg and EliminaReg treat a zero key part as not given.
    ''' </summary>
    Public G18H3Cus As Integer = 0
    Public G18H3Ct1 As Integer = 0
    Public G18H3Ct2 As Integer = 0
    Public G18H3Ct3 As Integer = 0
    Public G18H3Tex As String = ""
    Public G18H3Usr As String = " "
    Public G18H3Mod As String = " "

    Sub New()
        'Constructor base
        strTabla = ""
        strCampos = ""
        strValores = ""
        strFiltro = ""
    End Sub
    Public Sub LeeReg()
        Existe = False
        strTabla = tGes18Hi3
        strCampos = "G18H3Cus, G18H3Ct1, G18H3Ct2, G18H3Ct3, Trim(G18H3Tex) as G18H3Tex, Trim(G18H3Usr) as G18H3Usr, G18H3Mod "
        ' Key parts apply in nesting order, so a part counts only if all earlier ones are above
        ' zero. For example, Cus 5, Ct1 2, Ct2 0, Ct3 7 gives "G18H3Cus = 5 and G18H3Ct1 = 2", and
        ' Ct3 is ignored. With Cus 0 no filter is built here, and the query reuses strFiltro from
        ' the previous call.
        If G18H3Cus > 0 Then
            strFiltro = "G18H3Cus = " & G18H3Cus
            If Solo_Goals Then
                strFiltro &= " and G18H3Ct3 > 0 "
            Else
                If G18H3Ct1 > 0 Then
                    strFiltro &= " and G18H3Ct1 = " & G18H3Ct1
                    If G18H3Ct2 > 0 Then
                        strFiltro &= " and G18H3Ct2 = " & G18H3Ct2
                        If G18H3Ct3 > 0 Then
                            strFiltro &= " and G18H3Ct3 = " & G18H3Ct3
                        End If
                    End If
                End If
            End If
        End If
        strOrden = "Order By G18H3Cus, G18H3Ct1, G18H3Ct2, G18H3Ct3 "
        Dt3 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Only the first row in key order is copied into the fields, and the rest stay in Dt3 for
        ' BuscarEnDt_Codigo. With no rows, Existe stays False and the fields keep their earlier
        ' values.
        If Dt3.Rows.Count > 0 Then
            Existe = True
            Dim wRow As DataRow = Dt3.Rows(0)
            CargarRegistro(wRow)
        End If
    End Sub
    ''' <summary>
    ''' Converts each column straight into the typed fields; a DBNull in any column makes the
    ''' conversion throw, and no Try here catches it.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G18H3Cus = wr("G18H3Cus")
        G18H3Ct1 = wr("G18H3Ct1")
        G18H3Ct2 = wr("G18H3Ct2")
        G18H3Ct3 = wr("G18H3Ct3")
        G18H3Tex = wr("G18H3Tex")
        G18H3Usr = wr("G18H3Usr")
        G18H3Mod = wr("G18H3Mod")
    End Sub
    Public Sub GrabaReg()
        ' PonAuditoria overwrites G18H3Usr and G18H3Mod through ByRef before they go into the SQL,
        ' so values set by the caller are replaced.
        PonAuditoria(G18H3Usr, G18H3Mod)
        strTabla = tGes18Hi3
        strCampos = "(G18H3Cus, G18H3Ct1, G18H3Ct2, G18H3Ct3, G18H3Tex, G18H3Usr, G18H3Mod)"
        ' Numbers go in unquoted, while text has each single quote doubled so it stays inside its
        ' SQL literal: O'Neil becomes 'O''Neil'.
        strValores = "(" & G18H3Cus &
                       ", " & G18H3Ct1 &
                       ", " & G18H3Ct2 &
                       ", " & G18H3Ct3 &
                       ", '" & Replace(G18H3Tex, "'", "''") & "'" &
                       ", '" & Replace(G18H3Usr, "'", "''") & "'" &
                       ", '" & G18H3Mod & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub Modificar3()
        PonAuditoria(G18H3Usr, G18H3Mod)
        strTabla = tGes18Hi3
        ' Only the text and audit columns change; the four key fields select the row and cannot be
        ' altered here.
        strValores = "G18H3Tex = '" & Replace(G18H3Tex, "'", "''") & "'" & ", " &
                     "G18H3Usr = '" & Replace(G18H3Usr, "'", "''") & "'" & ", " &
                     "G18H3Mod = '" & G18H3Mod & "'"
        strFiltro = "G18H3Cus = " & G18H3Cus & " and " &
                    "G18H3Ct1 = " & G18H3Ct1 & " and " &
                    "G18H3Ct2 = " & G18H3Ct2 & " and " &
                    "G18H3Ct3 = " & G18H3Ct3
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Public Sub EliminaReg()
        strTabla = tGes18Hi3
        ' Unlike LeeReg, each Ct part is added on its own. Cus 5, Ct1 0, Ct2 3 deletes every row
        ' with Cus 5 and Ct2 3 across all Ct1 values, and all Ct parts at 0 delete every row of
        ' that Cus.
        strFiltro = "G18H3Cus = " & G18H3Cus
        If G18H3Ct1 > 0 Then
            strFiltro &= " and G18H3Ct1 = " & G18H3Ct1
        End If
        If G18H3Ct2 > 0 Then
            strFiltro &= " and G18H3Ct2 = " & G18H3Ct2
        End If
        If G18H3Ct3 > 0 Then
            strFiltro &= " and G18H3Ct3 = " & G18H3Ct3
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Public Sub BuscarEnDt_Codigo(pCod As Integer, pCt1 As Integer, pCt2 As Integer, pCt3 As Integer)
        Existe = False
        If Dt3 Is Nothing Then Exit Sub
        If Dt3.Rows.Count < 1 Then Exit Sub
        ' All four parts are required, zero included, so the match is on one exact key among the
        ' rows LeeReg loaded.
        strFiltro = "G18H3Cus = " & pCod &
                     " and G18H3Ct1 = " & pCt1 &
                     " and G18H3Ct2 = " & pCt2 &
                     " and G18H3Ct3 = " & pCt3
        dr = Dt3.Select(strFiltro)
        If dr.Length > 0 Then
            Existe = True
            CargarRegistro(dr(0))
        End If
    End Sub
    ''' <summary>
    ''' Writes into the caller's fields via ByRef: the user name from SegLanmedex.Wp03a.P03aNombre
    ''' cut to its first 20 characters, and the modification value from ClinDTMem.wg00.G00Hoy.
    ''' </summary>
    Private Sub PonAuditoria(ByRef pUsr As String, ByRef pMod As String)
        pUsr = SegLanmedex.Wp03a.P03aNombre
        If pUsr.Length > 20 Then
            pUsr = pUsr.Substring(0, 20)
        End If
        pMod = ClinDTMem.wg00.G00Hoy
    End Sub
End Class
''' <summary>
''' Same pattern as ClGes18Hi3, applied to Ges18Hi4, with an extra G18H4App key part and a customer
''' name read from Ges11 through a left join.
''' </summary>
Public Class ClGes18Hi4
    '=====================================================================
    '20/09/22: Estadisticas Maternas / Tomas o Sesiones
    '=====================================================================
    Dim tGes11 As String = "Ges11 "
    Dim tGes18Hi4 As String = "Ges18Hi4 "
    Dim tGes19App As String = "Ges19App "
    Dim tGes19Cus As String = "Ges19Cus "
    Public Dt4 As DataTable = Nothing
    Private dr() As DataRow
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String = ""
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean
    Public TxtError As String

    Public G18H4Cus As Integer = 0
    Public G18H4App As Integer = 0
    Public G18H4Ct1 As Integer = 0
    Public G18H4Ct2 As Integer = 0
    Public G18H4Ct3 As Integer = 0
    Public G18H4Tex As String = ""
    Public G18H4Usr As String = " "
    Public G18H4Mod As String = " "
    ''' <summary>
    ''' Filled from the joined name columns; CargarRegistro sets it to a blank when reading it
    ''' fails.
    ''' </summary>
    Public G11NamCus As String = " "

    Public G19Ide As Integer = 0
    ''' <summary>
    ''' Must be set before Lee_App, which filters on this field rather than on G18H4Cus.
    ''' </summary>
    Public G19Cus As Integer = 0
    Public G19Date As String = " "
    Public G18H3Tex As String = ""
    Sub New()
        'Constructor base
        strTabla = ""
        strCampos = ""
        strValores = ""
        strFiltro = ""
    End Sub
    Public Sub LeeReg()
        Existe = False
        ' The left join keeps Hi4 rows that have no Ges11 match; their name columns are then NULL,
        ' and the + concatenation can yield NULL, which CargarRegistro's second Try handles.
        strTabla = tGes18Hi4 & "Left Join " & tGes11 & "b on b.G11Cod = G18H4Cus "
        strCampos = "G18H4Cus, G18H4App, G18H4Ct1, G18H4Ct2, G18H4Ct3, " &
                          "Trim(G18H4Tex) as G18H4Tex, " &
                          "Trim(G18H4Usr) as G18H4Usr, " &
                          "G18H4Mod, " &
                          "(Rtrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamCus "
        If G18H4Cus > 0 Then
            strFiltro = "G18H4Cus = " & G18H4Cus
            ' Same nesting as ClGes18Hi3.LeeReg with App inserted after Cus, so Ct1 counts only
            ' when App is above zero.
            If G18H4App > 0 Then
                strFiltro &= " and G18H4App = " & G18H4App
                If G18H4Ct1 > 0 Then
                    strFiltro &= " and G18H4Ct1 = " & G18H4Ct1
                    If G18H4Ct2 > 0 Then
                        strFiltro &= " and G18H4Ct2 = " & G18H4Ct2
                        If G18H4Ct3 > 0 Then
                            strFiltro &= " and G18H4Ct3 = " & G18H4Ct3
                        End If
                    End If
                End If
            End If
        End If
        ' The ordering leaves out G18H4App, so row 0 is not necessarily the one with the lowest
        ' App for a customer.
        strOrden = "Order By G18H4Cus, G18H4Ct1, G18H4Ct2, G18H4Ct3 "
        Dt4 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt4.Rows.Count > 0 Then
            Existe = True
            Dim wRow As DataRow = Dt4.Rows(0)
            CargarRegistro(wRow)
        End If
    End Sub
    Public Sub Lee_App()
        Existe = False
        ' Starts from Ges19Cus rows and attaches their Ges19App data, any Hi4 rows for the same
        ' customer and App id, and the Ges11 name.
        strTabla = tGes19Cus & "a " &
                "Left Join " & tGes19App & "b on b.G19Ide = a.G19Ide " &
                "Left Join " & tGes18Hi4 & "c on c.G18H4Cus = a.G19Cus and c.G18H4App = a.G19Ide " &
                "Left Join " & tGes11 & "d on d.G11Cod = a.G19Cus "
        strCampos = "a.*, b.G19Date, c.*, 
                     (RTrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamCus "
        ' Lists only rows of customer G19Cus with a.G19Step = 5. When G18H4App is above zero, the
        ' conditions on Hi4 columns also drop rows with no Hi4 match, because NULL never equals a
        ' number.
        strFiltro = "G19Cus = " & G19Cus & " and a.G19Step = 5"
        If G18H4App > 0 Then
            strFiltro &= " and G18H4App = " & G18H4App
            If G18H4Ct1 > 0 Then
                strFiltro &= " and G18H4Ct1 = " & G18H4Ct1
            End If
            If G18H4Ct2 > 0 Then
                strFiltro &= " and G18H4Ct2 = " & G18H4Ct2
            End If
            If G18H4Ct3 > 0 Then
                strFiltro &= " and G18H4Ct3 = " & G18H4Ct3
            End If
        End If
        ' b.G19Date Desc puts the latest date first, so row 0, loaded below, belongs to the most
        ' recent entry.
        strOrden = "Order By a.G19Cus, b.G19Date Desc, G18H4Ct1, G18H4Ct2, G18H4Ct3 "
        Dt4 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt4.Rows.Count > 0 Then
            Existe = True
            Dim wRow As DataRow = Dt4.Rows(0)
            CargarRegistro(wRow)
        End If
    End Sub
    Public Sub CargarRegistro(ByRef wr As DataRow)
        ' For a Lee_App row with no matching Hi4 row these columns are DBNull, so the conversion
        ' throws and the Catch resets every field to 0 or a blank, giving a consistent empty
        ' record.
        Try
            G18H4Cus = wr("G18H4Cus")
            G18H4App = wr("G18H4App")
            G18H4Ct1 = wr("G18H4Ct1")
            G18H4Ct2 = wr("G18H4Ct2")
            G18H4Ct3 = wr("G18H4Ct3")
            G18H4Tex = wr("G18H4Tex")
            G18H4Usr = wr("G18H4Usr")
            G18H4Mod = wr("G18H4Mod")
        Catch ex As Exception
            G18H4Cus = 0
            G18H4App = 0
            G18H4Ct1 = 0
            G18H4Ct2 = 0
            G18H4Ct3 = 0
            G18H4Tex = " "
            G18H4Usr = " "
            G18H4Mod = " "
        End Try
        Try
            G11NamCus = wr("G11NamCus")
        Catch ex As Exception
            ' Writes the blank back into the row so later reads of the same DataRow find text
            ' instead of the failing value.
            wr("G11NamCus") = " "
            G11NamCus = " "
        End Try
    End Sub
    Public Sub GrabaReg()
        PonAuditoria(G18H4Usr, G18H4Mod)
        strTabla = tGes18Hi4
        strCampos = "(G18H4Cus, G18H4App, G18H4Ct1, G18H4Ct2, G18H4Ct3, G18H4Tex, G18H4Usr, G18H4Mod)"
        ' The key has five parts, App included; quoting follows ClGes18Hi3.GrabaReg.
        strValores = "(" & G18H4Cus &
                       ", " & G18H4App &
                       ", " & G18H4Ct1 &
                       ", " & G18H4Ct2 &
                       ", " & G18H4Ct3 &
                       ", '" & Replace(G18H4Tex, "'", "''") & "'" &
                       ", '" & Replace(G18H4Usr, "'", "''") & "'" &
                       ", '" & G18H4Mod & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub Modificar4()
        PonAuditoria(G18H4Usr, G18H4Mod)
        strTabla = tGes18Hi4
        strValores = "G18H4Tex = '" & Replace(G18H4Tex, "'", "''") & "'" & ", " &
                     "G18H4Usr = '" & Replace(G18H4Usr, "'", "''") & "'" & ", " &
                     "G18H4Mod = '" & G18H4Mod & "'"
        ' All five key parts are required here, zero included.
        strFiltro = "G18H4Cus = " & G18H4Cus & " and " &
                    "G18H4App = " & G18H4App & " and " &
                    "G18H4Ct1 = " & G18H4Ct1 & " and " &
                    "G18H4Ct2 = " & G18H4Ct2 & " and " &
                    "G18H4Ct3 = " & G18H4Ct3
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Public Sub EliminaReg()
        strTabla = tGes18Hi4
        strFiltro = "G18H4Cus = " & G18H4Cus
        ' Ct parts filter only when App is above zero. With App 0, every row of the customer is
        ' deleted whatever Ct1..Ct3 hold: Cus 5, App 0, Ct1 2 deletes all rows with Cus 5.
        If G18H4App > 0 Then
            strFiltro &= " and G18H4App = " & G18H4App
            If G18H4Ct1 > 0 Then
                strFiltro &= " and G18H4Ct1 = " & G18H4Ct1
            End If
            If G18H4Ct2 > 0 Then
                strFiltro &= " and G18H4Ct2 = " & G18H4Ct2
            End If
            If G18H4Ct3 > 0 Then
                strFiltro &= " and G18H4Ct3 = " & G18H4Ct3
            End If
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Public Sub BuscarEnDt_Codigo(pCus As Integer, pApp As Integer, pCt1 As Integer, pCt2 As Integer, pCt3 As Integer)
        Existe = False
        If Dt4 Is Nothing Then Exit Sub
        If Dt4.Rows.Count < 1 Then Exit Sub
        ' Each part besides Cus is optional and independent: pCus 5, pApp 0, pCt1 2 selects
        ' "G18H4Cus = 5 and G18H4Ct1 = 2" and loads the first such row in Dt4 order. This works
        ' after either LeeReg or Lee_App, since both carry the G18H4 columns.
        strFiltro = "G18H4Cus = " & pCus
        If pApp > 0 Then
            strFiltro &= " and G18H4App = " & pApp
        End If
        If pCt1 > 0 Then
            strFiltro &= " and G18H4Ct1 = " & pCt1
        End If
        If pCt2 > 0 Then
            strFiltro &= " and G18H4Ct2 = " & pCt2
        End If
        If pCt3 > 0 Then
            strFiltro &= " and G18H4Ct3 = " & pCt3
        End If
        dr = Dt4.Select(strFiltro)
        If dr.Length > 0 Then
            Existe = True
            CargarRegistro(dr(0))
        End If
    End Sub
    ''' <summary>
    ''' Same stamping and 20-character cut as in ClGes18Hi3.
    ''' </summary>
    Private Sub PonAuditoria(ByRef pUsr As String, ByRef pMod As String)
        pUsr = SegLanmedex.Wp03a.P03aNombre
        If pUsr.Length > 20 Then
            pUsr = pUsr.Substring(0, 20)
        End If
        pMod = ClinDTMem.wg00.G00Hoy
    End Sub
End Class
