' Loads and saves a patient's clinical notes. The patient list (Ges10 joined with Ges11) and the
' note tables Ges18Hi1 and Ges18Hi2 are handled as one logical record. LeeReg0 fills Dt0 with
' patients and copies the first row into the public fields, which also points G18H1Cus and
' G18H2Cus at that patient. LeeReg1 and LeeReg2 then reread each note table, and the Graba,
' Modificar and Elimina methods write the fields back through Conex. Every SQL call reuses the
' shared strTabla, strCampos, strValores and strFiltro fields, so these only reflect the last
' call.
Imports MenuClinic.LanmedexComun
Public Class ClGes18Hi1
    Public strTabla As String, strCampos As String, strValores As String, strFiltro As String, strOrden As String, strLibre As String = ""
    ''' <summary>
    ''' Dt0 holds the patient list from LeeReg0, and Dv0 is the filtered table that CrearDataView
    ''' builds from it.
    ''' </summary>
    Public Dt0 As DataTable = Nothing, Dt1 As DataTable = Nothing, Dt2 As DataTable = Nothing
    Public Dv0 As DataTable = Nothing
    Dim dr() As DataRow
    Public Existe As Boolean = False, IOerror As Boolean
    Public HayError As Boolean, TxtError As String
    '----------------------------------------------------------
    Public G18H1Cus As Integer = 0, G18H1TexA As String = "", G18H1TexB As String = "", G18H1Date As String = " "
    Public G18H1Usr As String = " ", G18H1Mod As String = " "
    Public G18H2Cus As Integer = 0, G18H2TexA As String = "", G18H2TexB As String = ""
    Public G18H2Usr As String = " ", G18H2Mod As String = " "
    '--- Campos del registro
    Public G10Cia As Integer = 0, G10Cod As Integer = 0, G10Sit As String = "A"
    Public G11NamApe As String = " "
    ''' <summary>
    ''' Table names end in a space so that an alias can follow them directly, as in "Ges10 a".
    ''' </summary>
    Dim tGes10Cia As String = "Ges10 ", tGes11Cus As String = "Ges11 ", tGes18Hi1 As String = "Ges18Hi1 ", tGes18Hi2 As String = "Ges18Hi2 "
    Public H18CanReg As Integer = 0
    '-------------------------------------------------------------------------
    '---Se trabaja en 3 tablas relacionadas en una sola tabla logica
    '-------------------------------------------------------------------------
    Sub New()
        strTabla = "" : strCampos = "" : strValores = "" : strFiltro = ""
    End Sub
    ''' <summary>
    ''' The left joins keep a patient in the result even when it has no row in Ges11, Ges18Hi1 or
    ''' Ges18Hi2. Those missing columns come back as DBNull.
    ''' </summary>
    Sub LeeReg0()   'Lee Maestro de Pacientes - y hace el LEFT para ver si tiene
        Existe = False
        '----- Campos Famosos
        strTabla = tGes10Cia & "a Left Join " & tGes11Cus & "b on G11Cod = G10Cod " &
                       "Left Join " & tGes18Hi1 & "c on G18H1Cus=G10Cod " &
                       "Left Join " & tGes18Hi2 & "d on G18H2Cus=G10Cod "
        '- Campos
        strCampos = "G10Cia, G10Cod, G10Sit, RTrim(G11Nam) as G11Nam, RTrim(G11Ape) as G11Ape, " &
                    "(RTrim(G11Nam) + ' ' + RTrim(G11Ape)) as G11NamApe, " &
                    "Trim(G18H1TexA) as G18H1TexA, Trim(G18H1TexB) as G18H1TexB, " &
                    "Trim(G18H2TexA) as G18H2TexA, Trim(G18H2TexB) as G18H2TexB "
        G10Cia = ClinDTMem.wg01.G01CIA
        strFiltro = "G10Cia = " & G10Cia & " and G10Que = 1"
        ' With G10Cod at 0 the filter covers the whole company, so Dt0 holds every patient with
        ' G10Que = 1 and only the first row is loaded into the fields.
        If G10Cod > 0 Then strFiltro &= " and G10cOD = " & G10Cod
        strOrden = " Order By G11Nam, G11Ape "
        Dt0 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        '-- Vemos si se trajo y cargamos el modelo
        If Dt0.Rows.Count < 1 Then Exit Sub
        Existe = True
        CargarRegistro0(Dt0.Rows(0))
    End Sub
    ''' <summary>
    ''' Also points both note keys at this patient, so later LeeReg1, LeeReg2 and save calls target
    ''' the same patient.
    ''' </summary>
    Sub CargarRegistro0(ByRef wr As DataRow)
        G10Cia = wr("G10Cia")
        G10Cod = wr("G10Cod")
        G10Sit = wr("G10Sit")
        '---
        G18H1Cus = G10Cod : G18H2Cus = G10Cod
        ' A patient without Ges11 or note rows yields DBNull here, and reading or trimming it
        ' raises an exception. The exception is caught and the value falls back to a single space;
        ' if either text of a pair fails, both are reset.
        Try
            G11NamApe = wr("G11NamApe")
        Catch ex As Exception
            G11NamApe = " "
        End Try
        Try
            G18H1TexA = wr("G18H1TexA").trim : G18H1TexB = wr("G18H1TexB").trim
        Catch ex As Exception
            G18H1TexA = " " : G18H1TexB = " "
        End Try
        Try
            G18H2TexA = wr("G18H2TexA").trim : G18H2TexB = wr("G18H2TexB").trim
        Catch ex As Exception
            G18H2TexA = " " : G18H2TexB = " "
        End Try
    End Sub
    Sub LeeReg1()    'Lee tabla de datos Cardiacos
        Existe = False
        strTabla = tGes18Hi1
        strCampos = "G18H1Cus, Trim(G18H1TexA) as G18H1TexA, Trim(G18H1TexB) as G18H1TexB, " &
                    "G18H1Date, Trim(G18H1Usr) as G18H1Usr, G18H1Mod "
        strFiltro = "G18H1Cus = " & G18H1Cus
        Dt1 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        '-- Vemos si se trajo y cargamos el modelo
        If Dt1.Rows.Count < 1 Then Exit Sub
        Existe = True
        CargarRegistro1(Dt1.Rows(0))
    End Sub
    ''' <summary>
    ''' Unlike CargarRegistro0, there is no DBNull guard here, so every selected column must hold a
    ''' value.
    ''' </summary>
    Sub CargarRegistro1(ByRef wr As DataRow)
        G18H1Cus = wr("G18H1Cus")
        G18H1TexA = wr("G18H1TexA").trim() : G18H1TexB = wr("G18H1TexB").trim
        G18H1Date = wr("G18H1Date")
        G18H1Usr = wr("G18H1Usr").trim : G18H1Mod = wr("G18H1Mod")
    End Sub
    ''' <summary>
    ''' PonAuditoria first overwrites G18H1Usr and G18H1Mod with the current user and day. G18H1Date
    ''' is written as the caller left it.
    ''' </summary>
    Sub GrabaReg1()   'Graba primera vez 
        PonAuditoria(G18H1Usr, G18H1Mod)
        strTabla = tGes18Hi1
        strCampos = "(G18H1Cus, G18H1TexA, G18H1TexB, G18H1Date, G18H1Usr, G18H1Mod)"
        strValores = "(" & G18H1Cus & ", '" & SqlTexto(G18H1TexA) & "', '" & SqlTexto(G18H1TexB) & "', '" & SqlTexto(G18H1Date) & "', '" & SqlTexto(G18H1Usr) & "', '" & SqlTexto(G18H1Mod) & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Sub Modificar1()
        PonAuditoria(G18H1Usr, G18H1Mod)
        strTabla = tGes18Hi1
        strValores = "G18H1TexA = '" & SqlTexto(G18H1TexA) &
                     "', G18H1TexB = '" & SqlTexto(G18H1TexB) &
                     "', G18H1Date = '" & SqlTexto(G18H1Date) &
                     "', G18H1Usr = '" & SqlTexto(G18H1Usr) &
                     "', G18H1Mod = '" & SqlTexto(G18H1Mod) & "'"
        strFiltro = "G18H1Cus = " & G18H1Cus
        IOerror = ModificarComun()
    End Sub
    ''' <summary>
    ''' Stores the negation of what UpdaDatos returns, so after Modificar1 and Modificar2 IOerror is
    ''' the opposite of Conex's result.
    ''' </summary>
    Function ModificarComun() As Boolean
        ModificarComun = Not (Conex.UpdaDatos(strTabla, strValores, strFiltro))
    End Function
    ''' <summary>
    ''' Copies G18H1Cus into G18H2Cus so that EliminaReg2 targets the same patient. The Ges18Hi2 and
    ''' Ges18Hi3 rows are removed before the Ges18Hi1 row.
    ''' </summary>
    Sub EliminaReg1()
        G18H2Cus = G18H1Cus
        EliminaReg2()
        EliminaReg3()
        strTabla = tGes18Hi1
        strFiltro = "G18H1Cus = " & G18H1Cus
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Sub LeeReg2()    'Lee tabla de Hist Clinica
        Existe = False
        strTabla = tGes18Hi2
        strCampos = "G18H2Cus, Trim(G18H2TexA) as G18H2TexA, Trim(G18H2TexB) as G18H2TexB, " &
                    "Trim(G18H2Usr) as G18H2Usr, G18H2Mod "
        strFiltro = "G18H2Cus = " & G18H2Cus
        Dt2 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        '-- Vemos si se trajo y cargamos el modelo
        If Dt2.Rows.Count < 1 Then Exit Sub
        Existe = True
        CargarRegistro2(Dt2.Rows(0))
    End Sub
    ''' <summary>
    ''' The text is stored over two columns. Here the columns are joined into G18H2TexA and
    ''' G18H2TexB is blanked, so callers edit one string that Comun_AddMod2 splits again on save.
    ''' </summary>
    Sub CargarRegistro2(ByRef wr As DataRow)
        G18H2Cus = wr("G18H2Cus") : G18H2TexA = wr("G18H2TexA") : G18H2TexB = wr("G18H2TexB")
        G18H2TexA = G18H2TexA.Trim() & G18H2TexB.Trim() : G18H2TexB = " "
        G18H2Usr = wr("G18H2Usr").trim : G18H2Mod = wr("G18H2Mod")
    End Sub
    Sub GrabaReg2()    'Graba primera vez 
        Comun_AddMod2()
        strTabla = tGes18Hi2
        strCampos = "(G18H2Cus, G18H2TexA, G18H2TexB, G18H2Usr, G18H2Mod)"
        strValores = "(" & G18H2Cus & ", '" & SqlTexto(G18H2TexA) & "', '" & SqlTexto(G18H2TexB) & "', '" & SqlTexto(G18H2Usr) & "', '" & SqlTexto(G18H2Mod) & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Sub Modificar2()
        Comun_AddMod2()
        strTabla = tGes18Hi2
        strValores = "G18H2TexA = '" & SqlTexto(G18H2TexA) &
                     "', G18H2TexB = '" & SqlTexto(G18H2TexB) &
                     "', G18H2Usr = '" & SqlTexto(G18H2Usr) &
                     "', G18H2Mod = '" & SqlTexto(G18H2Mod) & "'"
        strFiltro = "G18H2Cus = " & G18H2Cus
        IOerror = ModificarComun()
    End Sub
    ''' <summary>
    ''' Splits the text before an insert or update: the first 8000 characters stay in G18H2TexA, the
    ''' next 8000 go to G18H2TexB, and the rest is dropped. Example: 20000 characters give 8000 in A
    ''' and characters 8000 to 15999 in B, and the last 4000 are lost. With 500 characters, B
    ''' becomes a single space.
    ''' </summary>
    Private Sub Comun_AddMod2()
        PonAuditoria(G18H2Usr, G18H2Mod)
        G18H2TexA = G18H2TexA.Trim() : G18H2TexB = G18H2TexA
        If G18H2TexA.Length <= 8000 Then
            G18H2TexB = " " : Exit Sub
        End If
        G18H2TexA = G18H2TexA.Substring(0, 8000)
        G18H2TexB = G18H2TexB.Remove(0, 8000)
        If G18H2TexB.Length > 8000 Then G18H2TexB = G18H2TexB.Substring(0, 8000)
    End Sub
    Sub EliminaReg2()
        strTabla = tGes18Hi2
        strFiltro = "G18H2Cus = " & G18H2Cus
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Sub EliminaReg3()
        Dim wRe As New ClGes18Hi3
        wRe.G18H3Cus = G18H1Cus
        wRe.EliminaReg()
    End Sub
    ''' <summary>
    ''' Filters the loaded Dt0 in memory, so LeeReg0 must run first, and the string arguments must
    ''' not be Nothing. A code above zero overrides the other criteria and selects codes from pCod
    ''' upward. Otherwise name and surname are prefix matches and situation is an exact match,
    ''' joined with "and". Example: pNam "ana ", pApe "", pSit "A" give G11Nam Like 'ana%' and
    ''' G10Sit = 'A'.
    ''' </summary>
    Sub CrearDataView(ByVal pCod As Integer, ByVal pNam As String, ByVal pApe As String, ByVal pSit As String)
        If pNam.Length > 0 Then pNam = pNam.Trim()
        If pApe.Length > 0 Then pApe = pApe.Trim()
        If pSit.Length > 0 Then pSit = pSit.Trim()
        Dim wF As String = ""
        If pCod > 0 Then
            wF = "G10Cod >= " & pCod : strOrden = "G10COD"
        Else
            If pNam.Length > 0 Then wF = "G11Nam Like '" & SqlTexto(pNam) & "%'"
            If pApe.Length > 0 Then
                If wF.Length > 0 Then wF &= " and "
                wF &= "G11Ape Like '" & SqlTexto(pApe) & "%'"
            End If
            If pSit.Length > 0 Then
                If wF.Length > 0 Then wF &= " and "
                wF &= "G10Sit = '" & SqlTexto(pSit) & "'"
            End If
            strOrden = "G11Nam, G11Ape"
        End If
        ' With no criteria, all of Dt0 is copied. With no matches, Dt0 is cloned, so Dv0 is an
        ' empty table with the same columns.
        If wF.Length < 1 Then Dv0 = Dt0.Copy() : Exit Sub
        dr = Dt0.Select(wF, strOrden)
        If dr.Count > 0 Then
            Dv0 = dr.CopyToDataTable
        Else
            Dv0 = Dt0.Clone()
        End If
    End Sub
    ''' <summary>
    ''' Searches only Dt0, without querying the database. G10Cod is reset to 0 first, so after a
    ''' miss a LeeReg0 call would read all patients.
    ''' </summary>
    Sub BuscarEnDt_Codigo(ByVal wCod As Integer)  'busca un Producto en el dataTable
        Existe = False : G10Cod = 0
        If Dt0 Is Nothing Then Exit Sub
        If Dt0.Rows.Count < 1 Then Exit Sub
        strFiltro = "G10Cod = " & wCod
        dr = Dt0.Select(strFiltro)
        If dr.Length > 0 Then Existe = True : CargarRegistro0(dr(0))
    End Sub
    '------------------------------------------------------------------------
    Private Sub PonAuditoria(ByRef pUsr As String, ByRef pMod As String)
        ' Writes through ByRef: the user field receives the logged-in user's name cut to 20
        ' characters, and the modification field receives G00Hoy.
        pUsr = SegLanmedex.Wp03a.P03aNombre
        If pUsr.Length > 20 Then pUsr = pUsr.Substring(0, 20)
        pMod = ClinDTMem.wg00.G00Hoy
    End Sub
    Private Shared Function SqlTexto(ByVal p As String) As String
        ' Doubles single quotes so text stays inside a SQL literal; for example, O'Neil becomes
        ' O''Neil.
        If p Is Nothing Then Return p
        Return p.Replace("'", "''")
    End Function

End Class
