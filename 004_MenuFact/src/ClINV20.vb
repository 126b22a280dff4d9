''' <summary>
''' Reads, searches, creates, updates and deletes product master rows, holding one row at a time in
''' public fields that callers set before a call and read afterwards. LeeReg joins the product table
''' to its type, line, subline and provider tables and loads the first match through CargarRegistro.
''' GrabaReg first gets the next free code from Nuevo_Codigo, while ModificarReg and EliminaReg act
''' on the row keyed by company, type and code. The query strings are shared working state that each
''' method rebuilds before calling the connection layer. A second class keeps a product's extended
''' description as numbered text lines, reached through a fresh instance on each call.
''' </summary>
Public Class clInv20
    ''' <summary>
    ''' Every method reuses these query pieces, rebuilding the ones it needs. Modificar relies on
    ''' ModificarReg having set table, filter and values just before it.
    ''' </summary>
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String
    Dim strLibre As String
    '..Tablas de acceso para los JOINES
    Public ww20t As ClInv20t = Nothing
    '..
    Public Dt20 As DataTable = Nothing
    ''' <summary>
    ''' Scratch table for Chequea_Integridad and Nuevo_Codigo.
    ''' </summary>
    Public Dtwr As DataTable = Nothing
    ''' <summary>
    ''' Set by LeeReg when a row was found and by Nuevo_Codigo when the maximum code was read, so
    ''' GrabaReg reuses it as its go-ahead.
    ''' </summary>
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = "" ' Almacena el error en el texto
    Public PrgTitulo As String = " ClInv20 - Maestro de Productos "
    '..
    Public I20Cia As Integer = 0
    Public I20Tip As Integer = 0
    Public I20Cod As Integer = 0
    Public I20Nam As String = ""
    Public I20Sit As String = "A"
    ''' <summary>
    ''' Both dates come from ww00a.I00Hoy when the object is built, so a new product carries that
    ''' day unless the caller overrides them.
    ''' </summary>
    Public I20Inc As String = SaguFact.FacDTMem.ww00a.I00Hoy
    Public I20Ret As String = SaguFact.FacDTMem.ww00a.I00Hoy
    Public I20Ara As Integer = 0
    Public I20Prv As Integer = 0
    Public I20Lin As Integer = 0
    Public I20Sln As Integer = 0
    Public I20Fx1 As String = "N"
    Public I20Fx2 As Integer = 1
    Public I20Fra As String = " "
    Public I20Pak As String = " "
    Public I20Vcm As String = "N"
    Public I20Tda As Integer = 1
    Public I20Ps1 As Integer = 0
    Public I20Ps2 As Decimal = 0
    Public I20Tm1 As Integer = 0
    Public I20Tm2 As Decimal = 0
    Public I20Tm3 As Decimal = 0
    Public I20Tm4 As Decimal = 0
    Public I20Tdm As Integer = 0
    Public I20Maq As Integer = 0
    Public I20Min As Integer
    Public I20Max As Integer
    ''' <summary>
    ''' Names from the joined tables, filled by CargarRegistro and left as a single space when the
    ''' column is missing or null.
    ''' </summary>
    Public I10Nam As String = ""
    Public I11Nam As String = ""
    Public I12Nam As String = ""
    Public E10Nam As String = ""
    '=========================================================================
    Dim tInv10Tip As String = "Inv10Tip "
    Dim tInv11Lin As String = "Inv11Lin "
    Dim tInv12Sln As String = "Inv12Sli "
    Dim tInv20Prd As String = "Inv20Prd "
    Dim tInv21Fab As String = "Inv21FAB "
    Dim tInv32Mov As String = "Inv32MOV "
    Dim tInv34Mov As String = "Inv34MOV "
    Dim tCxp10Prv As String = "Cxp10Prv "

    ''' <summary>
    ''' With engine 3 each table name is qualified with a library prefix from Wp01a: the provider
    ''' table takes the payables prefix and the rest take the inventory prefix.
    ''' </summary>
    Public Sub New()
        If SaguFact.Conex.parCualMotor = 3 Then
            tInv10Tip = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv10Tip
            tInv11Lin = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv11Lin
            tInv12Sln = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv12Sln
            tInv20Prd = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv20Prd
            tInv21Fab = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv21Fab
            tInv32Mov = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv32Mov
            tInv34Mov = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tInv34Mov
            tCxp10Prv = SaguFact.SegSagu.Wp01a.P01LCxpD.Trim + "." + tCxp10Prv
        End If
        strTabla = ""
        strCampos = ""
    End Sub
    ''' <summary>
    ''' A nonzero code picks one row by company, optional type and code. A zero code turns the read
    ''' into a list narrowed by line, subline, name pattern and situation. Dt20 keeps every match,
    ''' but only the first row is loaded into the fields.
    ''' </summary>
    Public Sub LeeReg()
        If I20Cia = 0 Then I20Cia = SaguFact.FacDTMem.ww01a.I01Cia
        Existe = False
        strTabla = tInv20Prd + "a Left Join " +
                              tInv10Tip + "b on I10Tip = I20Tip Left Join " +
                              tInv11Lin + "c on I11Lin = I20Lin Left Join " +
                              tInv12Sln + "d on I12Lin = I20Lin  and I12Sub = I20Sln Left Join " +
                              tCxp10Prv + "e on E10Cod = I20Prv "
        ' Joined names come back trimmed under their own column names, which is how CargarRegistro
        ' reads them.
        strCampos = "a.*, Trim(I10Nam) as I10Nam, Trim(I11Nam) as I11Nam, Trim(I12Nam) as I12Nam, Trim(E10Nam) as E10Nam "
        strFiltro = "I20CIA=" & I20Cia
        If I20Tip > 0 Then strFiltro = strFiltro & " AND I20TIP=" & I20Tip
        If I20Cod > 0 Then
            strFiltro = strFiltro & " AND I20COD=" & I20Cod
        Else
            If I20Lin > 0 Then
                strFiltro = strFiltro & " AND I20LIN=" & I20Lin
            End If
            If I20Sln > 0 Then
                strFiltro = strFiltro & " AND I20Sln=" & I20Sln
            End If
            '..
            Arma_Filtro_Nam(I20Nam)
            '..
            If I20Sit.Length = 1 Then
                If I20Sit = "A" Or I20Sit = "R" Or I20Sit = "I" Then strFiltro = strFiltro + " AND I20SIT='" + I20Sit + "'"
            End If
        End If
        strOrden = ""
        Dt20 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt20.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt20.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Adds a LIKE condition on the name. Text of one or two characters matches anywhere, asterisks
    ''' included, so "*A" is searched literally. Otherwise a leading asterisk matches names ending
    ''' with the rest ("*MESA" gives '%MESA') and a trailing one matches names starting with it
    ''' ("MESA*" gives 'MESA%'). Any other text matches anywhere. Single quotes are doubled.
    ''' </summary>
    Private Sub Arma_Filtro_Nam(ByRef pNam As String)
        '.. Vemos si hay algo que buscar
        pNam = pNam.Trim.ToUpper
        If pNam.Length < 1 Then Exit Sub
        '..vemos si busca palabra con asterisco
        If pNam.Length <= 2 Then
            strFiltro = strFiltro + " and I20Nam Like '%" + Replace(pNam, "'", "''") + "%'"
            Exit Sub
        End If
        If pNam.Substring(0, 1) = "*" Then
            pNam = pNam.Remove(0, 1)
            strFiltro = strFiltro + " and I20Nam Like '%" + Replace(pNam, "'", "''") + "'"
            Exit Sub
        End If
        If pNam.Substring(pNam.Length - 1, 1) = "*" Then
            pNam = pNam.Remove(pNam.Length - 1, 1)
            strFiltro = strFiltro + " and I20Nam Like '" + Replace(pNam, "'", "''") + "%'"
            Exit Sub
        End If
        strFiltro = strFiltro + " and I20Nam Like '%" + Replace(pNam, "'", "''") + "%'"
    End Sub
    ''' <summary>
    ''' Reads every Inv21 row of one product, ordered by provider and sequence, into Dt20, replacing
    ''' any rows LeeReg left there.
    ''' </summary>
    Public Sub Leer_Fabrica(pCia As Integer, pTip As Integer, pCod As Integer)
        strTabla = "Select I21Cia, I21Tip, I21Cod, I21Prv, I21Sor, trim(I21Fab) as I21Fab,trim(I21Tec) as I21Tec From " & tInv21Fab &
                 "Where I21Cia = " & pCia & " And I21Tip = " & pTip & " And I21Cod = " & pCod & " Order by I21Cia, I21Tip, I21Cod, I21Prv, I21Sor "
        Dt20 = SaguFact.Conex.LeerLibre(strTabla)
    End Sub
    ''' <summary>
    ''' Copies one row into the fields. Product columns are read without guards, so the row must
    ''' carry all of them. Each joined name has its own Try because a Left Join with no match, or a
    ''' row without those columns, leaves them null or missing.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I20Cia = wr.Item("I20Cia")
        I20Tip = wr.Item("I20Tip")
        I20Cod = wr.Item("I20Cod")
        I20Nam = wr.Item("I20Nam")
        I20Sit = wr.Item("I20Sit")
        I20Inc = wr.Item("I20Inc")
        I20Ret = wr.Item("I20Ret")
        I20Ara = wr.Item("I20Ara")
        I20Prv = wr.Item("I20Prv")
        I20Lin = wr.Item("I20Lin")
        I20Sln = wr.Item("I20Sln")
        I20Fx1 = wr.Item("I20Fx1")
        I20Fx2 = wr.Item("I20Fx2")
        I20Fra = wr.Item("I20Fra")
        I20Pak = wr.Item("I20Pak")
        I20Vcm = wr.Item("I20Vcm")
        I20Tda = wr.Item("I20Tda")
        I20Ps1 = wr.Item("I20Ps1")
        I20Ps2 = wr.Item("I20Ps2")
        I20Tm1 = wr.Item("I20Tm1")
        I20Tm2 = wr.Item("I20Tm2")
        I20Tm3 = wr.Item("I20Tm3")
        I20Tm4 = wr.Item("I20Tm4")
        I20Tdm = wr.Item("I20Tdm")
        I20Maq = wr.Item("I20Maq")
        I20Min = wr.Item("I20min")
        I20Max = wr.Item("I20Max")
        Try
            I10Nam = wr.Item("I10Nam").trim
        Catch ex As Exception
            I10Nam = " "
        End Try
        Try
            E10Nam = wr.Item("E10Nam").trim
        Catch ex As Exception
            E10Nam = " "
        End Try
        Try
            I11Nam = wr.Item("I11Nam").trim
        Catch ex As Exception
            I11Nam = " "
        End Try
        Try
            I12Nam = wr.Item("I12Nam").trim
        Catch ex As Exception
            I12Nam = " "
        End Try
    End Sub
    ''' <summary>
    ''' Nuevo_Codigo always replaces I20Cod with the next code for the company and type, so any code
    ''' the caller set is not used.
    ''' </summary>
    Public Sub GrabaReg()
        Nuevo_Codigo(I20Cia, I20Tip, I20Cod)
        IOerror = True
        ' Existe is True when Nuevo_Codigo read the maximum (the first product of a type gets 1).
        ' Otherwise nothing is written and IOerror stays True.
        If Not Existe Then Exit Sub
        If I20Cod = 0 Then Exit Sub
        strTabla = tInv20Prd
        strCampos = "(I20CIA, I20Tip, I20Cod, I20Nam, I20Sit, I20Inc, I20Ret, I20Ara, I20Prv, I20Lin, I20Sln, I20Fx1, I20Fx2, I20Fra, I20Pak, I20Vcm, I20Tda, I20Ps1, I20Ps2, I20Tm1, I20Tm2, I20Tm3, I20Tm4, I20Tdm, I20Maq, I20Min, I20Max)"
        ' Values follow the column list order, separated by "; ", and go through Separadores
        ' before WritDatos. Text fields have single quotes doubled, and numbers go in as they
        ' format.
        strValores = "(" & I20Cia & "; " &
                           I20Tip & "; " &
                           I20Cod & "; '" &
                           Replace(I20Nam, "'", "''") & "'; '" &
                           Replace(I20Sit, "'", "''") & "'; '" &
                           Replace(I20Inc, "'", "''") & "'; '" &
                           Replace(I20Ret, "'", "''") & "'; " &
                           I20Ara & "; " &
                           I20Prv & "; " &
                           I20Lin & "; " &
                           I20Sln & "; '" &
                           Replace(I20Fx1, "'", "''") & "'; " &
                           I20Fx2 & "; '" &
                           Replace(I20Fra, "'", "''") & "'; '" &
                           Replace(I20Pak, "'", "''") & "'; '" &
                           Replace(I20Vcm, "'", "''") & "'; " &
                           I20Tda & "; " &
                           I20Ps1 & "; " &
                           I20Ps2 & "; " &
                           I20Tm1 & "; " &
                           I20Tm2 & "; " &
                           I20Tm3 & "; " &
                           I20Tm4 & "; " &
                           I20Tdm & "; " &
                           I20Maq & "; " &
                           I20Min & "; " &
                           I20Max & ")"
        strValores = Separadores(strValores)
        IOerror = False
        ' IOerror ends up as whatever WritDatos returns.
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    ''' <summary>
    ''' Sets every field, key included, on the row keyed by company, type and code, then hands the
    ''' prepared strings to Modificar.
    ''' </summary>
    Public Sub ModificarReg()
        strTabla = tInv20Prd
        strFiltro = "I20CIA=" & I20Cia & " AND I20TIP=" & I20Tip & " AND I20COD=" & I20Cod
        strValores = "I20CIA = " & I20Cia &
                     "; I20TIP = " & I20Tip &
                     "; I20COD = " & I20Cod &
                     "; I20NAM = '" & Replace(I20Nam, "'", "''") &
                     "'; I20SIT = '" & Replace(I20Sit, "'", "''") &
                     "'; I20INC = '" & Replace(I20Inc, "'", "''") &
                     "'; I20RET = '" & Replace(I20Ret, "'", "''") &
                     "'; I20ARA = " & I20Ara &
                     "; I20PRV = " & I20Prv &
                     "; I20LIN = '" & I20Lin &
                     "'; I20SLN = '" & I20Sln &
                     "'; I20FX1 = '" & Replace(I20Fx1, "'", "''") &
                     "'; I20FX2 = " & I20Fx2 &
                     "; I20FRA = '" & Replace(I20Fra, "'", "''") &
                     "'; I20PAK = '" & Replace(I20Pak, "'", "''") &
                     "'; I20VCM = '" & Replace(I20Vcm, "'", "''") &
                     "'; I20TDA = '" & I20Tda &
                     "'; I20PS1 = " & I20Ps1 &
                     "; I20PS2 = " & I20Ps2 &
                     "; I20TM1= " & I20Tm1 &
                     "; I20TM2 = " & I20Tm2 &
                     "; I20TM3 = " & I20Tm3 &
                     "; I20TM4= " & I20Tm4 &
                     "; I20TDM = " & I20Tdm &
                     "; I20MAQ = " & I20Maq &
                     "; I20MIN = " & I20Min &
                     "; I20MAX = " & I20Max
        Modificar()
    End Sub
    ''' <summary>
    ''' Uses the table, values and filter currently set, so it must follow a method that has just
    ''' built all three.
    ''' </summary>
    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Deletes by the full key without looking at movements; Chequea_Integridad is a separate call.
    ''' </summary>
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv20Prd
        strFiltro = "I20CIA=" & I20Cia & " AND I20TIP=" & I20Tip & " AND I20COD=" & I20Cod
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Looks for the product in the movement tables Inv32 and then Inv34. HayError starts True and
    ''' is cleared only when neither has a row. On the first hit, that table's name, with any
    ''' library prefix, is appended to TxtError and the second table is not read.
    ''' </summary>
    Public Sub Chequea_Integridad()
        HayError = True
        TxtError = "Este PRODUCTO no se puede Eliminar porque tiene datos en la tabla: "
        '..
        strTabla = tInv32Mov
        strFiltro = "I32Cia=" & I20Cia & " and I32Tip=" & I20Tip & " and I32Cod=" & I20Cod
        strCampos = "I32CIA, I32TIP, I32COD"
        strOrden = "Group by I32CIA, I32TIP, I32COD"
        Dtwr = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dtwr.Rows.Count > 0 Then
            TxtError = TxtError + tInv32Mov
            Exit Sub
        End If
        strTabla = tInv34Mov
        strFiltro = "I34Cia=" & I20Cia & " and I34Tip=" & I20Tip & " and I34Cod=" & I20Cod
        strCampos = "I34CIA, I34TIP, I34COD"
        strOrden = "Group by I34CIA, I34TIP, I34COD"
        Dtwr = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dtwr.Rows.Count > 0 Then
            TxtError = TxtError + tInv34Mov
            Exit Sub
        End If
        HayError = False
        TxtError = ""
    End Sub
    ''' <summary>
    ''' Loads the current product's extended description into a new ww20t, whose I20XNam then holds
    ''' all its lines joined.
    ''' </summary>
    Public Sub Ubicar_Descripcion()
        ww20t = New ClInv20t
        ww20t.I20XCia = I20Cia
        ww20t.I20XTip = I20Tip
        ww20t.I20XCod = I20Cod
        ww20t.LeeReg()
    End Sub
    ''' <summary>
    ''' Replaces all description lines of the current product with the pieces of pTexto split on
    ''' "¬".
    ''' </summary>
    Public Sub Grabar_Descripcion(pTexto As String)
        ww20t = New ClInv20t
        ww20t.I20XCia = I20Cia
        ww20t.I20XTip = I20Tip
        ww20t.I20XCod = I20Cod
        ww20t.Graba_Reg(pTexto)
    End Sub
    ''' <summary>
    ''' pCod is ByRef and is changed only when the read returns its row. Existe and TxtError report
    ''' whether it did.
    ''' </summary>
    Public Sub Nuevo_Codigo(pCia As Integer, pTip As Integer, ByRef pCod As Integer)
        ' Existe and TxtError start as failure and are reset only after the read returns a row.
        Existe = False
        TxtError = "(Nuevo_Codigo): No existe el Tipo de Producto"
        ' With no Group by the maximum comes back as one row, null when the type has no product yet.
        strLibre = "Select Max(I20Cod) as I20Cod From " & tInv20Prd &
                   "Where I20Cia=" & pCia & " And I20Tip=" & pTip
        Dtwr = SaguFact.Conex.LeerLibre(strLibre)
        If Dtwr.Rows.Count < 1 Then Exit Sub
        ' A null maximum fails the conversion and falls back to 0. Example: a stored maximum of 57
        ' gives pCod 58, and no products gives 1.
        Try
            pCod = Dtwr.Rows(0).Item("I20Cod")
        Catch ex As Exception
            pCod = 0
        End Try
        Existe = True
        TxtError = ""
        pCod += 1
    End Sub
End Class
'..
Public Class ClInv20t
    ''' <summary>
    ''' Public here but used the same way: each method rebuilds these, and Modificar uses whatever
    ''' is set.
    ''' </summary>
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    '..
    Public DT20T As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = "" ' Almacena el error en el texto
    Public PrgTitulo As String = " ClInv20T - Maestro de Productos- ampliacion de la descripcion "
    '..
    Public I20XCia As Integer = 0
    Public I20XTip As Integer = 0
    Public I20XCod As Integer = 0
    Public I20XSeq As Integer = 0
    Public I20XNam As String = ""
    Public w20XNam As String = Nothing
    ''' <summary>
    ''' Holds the pieces of the last text given to Graba_Reg.
    ''' </summary>
    Dim Matriz As String() = Nothing
    Dim tInv20t As String = "INV20TXT "

    Public Sub New()
        ' Unlike the product class, the library prefix is used here without trimming.
        If SaguFact.Conex.parCualMotor = 3 Then tInv20t = SaguFact.SegSagu.Wp01a.P01LInvD + "." + tInv20t
        strTabla = ""
        strCampos = ""
    End Sub
    ''' <summary>
    ''' Reads every description line of the product in sequence order; CargarRegistro then joins all
    ''' of them, not only the first.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
        strTabla = tInv20t
        strCampos = "I20xCia, I20xTip, I20xCod, I20xSeq, Trim(I20xNam) as I20xNam"
        strFiltro = "I20XCIA=" & I20XCia & " AND I20XTIP=" & I20XTip & " AND I20XCOD=" & I20XCod
        strOrden = "Order by I20xCia, I20xTip, I20xCod, I20xSeq "
        DT20T = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If DT20T.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(DT20T.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' Key fields come from wr, but the text is built from every row of DT20T, so DT20T must be the
    ''' table LeeReg just filled. Each line gets a trailing space, and a line break follows the 2nd,
    ''' 4th, 6th and 8th lines: rows "A", "B", "C" give "A B " + CrLf + "C ".
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I20XCia = wr.Item("I20XCia")
        I20XTip = wr.Item("I20XTip")
        I20XCod = wr.Item("I20XCod")
        I20XSeq = wr.Item("I20XSeq")
        I20XNam = ""
        Dim ii As Integer = 0
        For Each rw As DataRow In DT20T.Rows
            I20XNam &= rw.Item("I20XNam").trim & " "
            ii += 1
            If ii = 2 Or ii = 4 Or ii = 6 Or ii = 8 Then I20XNam &= vbCrLf
        Next
    End Sub
    ''' <summary>
    ''' Existing lines are deleted first, so an empty text leaves the product with none. Non-empty
    ''' trimmed pieces are numbered from 0 with no gaps: "uno¬¬dos" writes "uno" as 0 and "dos" as
    ''' 1.
    ''' </summary>
    Public Sub Graba_Reg(pTexto As String)
        Matriz = Split(pTexto, "¬")
        Dim ii As Integer = 0
        Elimina_Reg20t()
        If Matriz.Length < 1 Then Exit Sub
        I20XSeq = 0
        Do While ii < Matriz.Length
            I20XNam = Matriz(ii).Trim
            If I20XNam.Length > 0 Then
                Graba_Reg20t()
                I20XSeq += 1
            End If
            ii += 1
        Loop
    End Sub
    ''' <summary>
    ''' Values are comma separated and do not go through Separadores. IOerror is overwritten on each
    ''' write, so after Graba_Reg it reflects only the last line written.
    ''' </summary>
    Public Sub Graba_Reg20t()
        strTabla = tInv20t
        strCampos = "(I20XCIA, I20XTip, I20XCod, I20XSeq, I20XNam)"
        strValores = "(" & I20XCia & ", " &
                           I20XTip & ", " &
                           I20XCod & ", " &
                           I20XSeq & ",'" &
                           Replace(I20XNam, "'", "''") & "')"
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    ''' <summary>
    ''' Updates a single line identified by its sequence as well as the product key.
    ''' </summary>
    Public Sub ModificarReg()
        strTabla = tInv20t
        strFiltro = "I20XCIA = " & I20XCia & " AND I20XTIP = " & I20XTip & " AND I20XCOD = " & I20XCod & " AND I20XSEQ = " & I20XSeq
        strValores = "I20XCIA = " & I20XCia &
                     "; I20XTIP = " & I20XTip &
                     "; I20XCOD = " & I20XCod &
                     "; I20XSEQ = " & I20XSeq &
                     "; I20XNAM = '" & Replace(I20XNam, "'", "''") & "'"
        Modificar()
    End Sub
    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' The filter leaves out the sequence, so every line of the product is removed.
    ''' </summary>
    Public Sub Elimina_Reg20t()
        IOerror = False
        strTabla = tInv20t
        strFiltro = "I20XCIA = " & I20XCia & " AND I20XTIP = " & I20XTip & " AND I20XCOD = " & I20XCod
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
End Class
