' Reads and writes two inventory tables through Conex: one parameter and counter row per company
' and agency, and a table of transaction types. Each class copies a row into public fields and
' builds its column lists, value lists and filters as strings in shared members. It then passes
' them to Conex read, insert, update or delete calls and reports results through IOerror, HayError
' and TxtError. clInv04p also hands out sequence numbers by re-reading a counter column and
' raising it only if it is unchanged. clInv05 caches transaction types in several DataTables split
' by number range and access level, labels each row for display, and finds entries in those caches
' or in autocomplete strings.
Imports SaguFact

Public Class clInv04p

    ''' <summary>
    ''' Working strings reused by every read and write below, so each method sets the ones it needs
    ''' before calling Conex.
    ''' </summary>
    Dim strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public Dt04p As DataTable = Nothing, Existe As Boolean = False, IOerror As Boolean = False
    Public HayError As Boolean = False, TxtError As String = "", PrgTitulo As String = " ClInv04p - Parametros y Contadores del Sistema "

    Public I04Cia As Integer = 0, I04Age As Integer = 0, I04FinDia As String = ""
    Public I04FQTI As String = "A", I04Fo1 As Integer = 0, I04CpbI As Integer = 0
    Public I04Si1 As Integer = 120, I04Si2 As Integer = 120, I04Si3 As Integer = 120, I04Agl As Integer = 0
    Public I04Cost As String = "P", I04Fact As String = "S", I04ChKl As String = "A"
    Public I04TpDv As String = "S", I04FaTp As String = "N", I04Back As String = "N"
    Public I04LprU As String = "S", I04LprN As Integer = 1
    Public I04CrD As String = "D", I04FinDCxC As String = "", I04FQTC As String = "A", I04CpbC As Integer = 0
    Public I04Sc1 As Integer = 120, I04Sc2 As Integer = 120, I04Sc3 As Integer = 120

    '--- Variables para Numeraciones Automaticas
    Public w04QuePide As Integer = 0, w04QueCampo As String = "", w04NewNro As Integer = 0

    ''' <summary>
    ''' The trailing space lets a database prefix go in front and keeps the name apart from whatever
    ''' follows it in the built statement.
    ''' </summary>
    Dim tInv04Par As String = "INV04PAR "
    'Para el caso de Contabilidad opera en la base de datos de Inventario por ser maestros de este que tambien usa contabilidad
    ' por tal razon se reescribe el nombre de la tabla con Base de Datos y tabla ...
    Public Sub New()
        If Conex.parCualMotor = 3 Then
            tInv04Par = SegSagu.Wp01a.P01LInvD & "." & tInv04Par
        End If
        strTabla = "" : strCampos = "" : strFiltro = ""
    End Sub

    Public Sub LeeReg()
        Existe = False
        strTabla = tInv04Par
        strCampos = "*"
        strFiltro = "I04CIA=" & I04Cia
        ' An agency of 0 leaves the filter on the company alone, so every agency row of that
        ' company is read. For example, Cia 1 and Age 0 give the filter "I04CIA=1".
        If I04Age > 0 Then strFiltro += " and I04AGE=" & I04Age
        strOrden = "Order By I04Cia, I04Age"
        Dt04p = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        ' Only the first row in I04Cia, I04Age order is copied into the fields, while Dt04p keeps
        ' every row read.
        If Dt04p.Rows.Count > 0 Then Existe = True : CargarRegistro(Dt04p.Rows(0))
    End Sub

    ''' <summary>
    ''' Each column is converted straight into its field, so the row must hold all of them. The
    ''' single-column table that LeerAut leaves in Dt04p cannot be passed here.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I04Cia = wr("I04Cia") : I04Age = wr("I04Age") : I04FinDia = wr("I04FinDia")
        I04FQTI = wr("I04FqtI") : I04Fo1 = wr("I04Fo1") : I04CpbI = wr("I04CpbI")
        I04Si1 = wr("I04Si1") : I04Si2 = wr("I04Si2") : I04Si3 = wr("I04Si3") : I04Agl = wr("I04Agl")
        I04Cost = wr("I04Cost") : I04Fact = wr("I04Fact") : I04ChKl = wr("I04ChKl")
        I04TpDv = wr("I04TpDv") : I04FaTp = wr("I04FaTp") : I04Back = wr("I04Back")
        I04LprU = wr("I04LprU") : I04LprN = wr("I04LprN")
        I04CrD = wr("I04CrD") : I04FinDCxC = wr("I04FinDCxC") : I04FQTC = wr("I04FQTC") : I04CpbC = wr("I04CpbC")
        I04Sc1 = wr("I04Sc1") : I04Sc2 = wr("I04Sc2") : I04Sc3 = wr("I04Sc3")
    End Sub

    Public Sub GrabaReg()
        strTabla = tInv04Par
        ' These 25 columns must stay in the same order as the 25 values built next.
        strCampos = "(I04Cia, I04Age, I04FinDia, I04FqtI, I04Fo1, I04CpbI, I04Si1, I04Si2, I04Si3, I04Agl, I04Cost," & _
                    " I04Fact, I04ChKl, I04TpDv, I04FaTp, I04Back, I04LprU, I04LprN, I04CrD, I04FinDCxC, I04FQTC," & _
                    " I04CpbC, I04Sc1, I04Sc2, I04Sc3)"
        strValores = "(" & I04Cia & "; " & I04Age & "; '" & Txt(I04FinDia) & "'; '" & Txt(I04FQTI) & "'; " & I04Fo1 & "; " & _
                     I04CpbI & "; " & I04Si1 & "; " & I04Si2 & "; " & I04Si3 & "; " & I04Agl & "; '" & Txt(I04Cost) & "'; '" & _
                     Txt(I04Fact) & "'; '" & Txt(I04ChKl) & "'; '" & Txt(I04TpDv) & "'; '" & Txt(I04FaTp) & "'; '" & Txt(I04Back) & "'; '" & _
                     Txt(I04LprU) & "'; " & I04LprN & "; '" & Txt(I04CrD) & "'; '" & Txt(I04FinDCxC) & "'; '" & Txt(I04FQTC) & "'; " & I04CpbC & "; " & _
                     I04Sc1 & "; " & I04Sc2 & "; " & I04Sc3 & ")"
        ' Values are joined with ";" so that decimal commas from the regional format can become
        ' dots first. Only then do the ";" become the comma separators. This skips quoted
        ' text, so a text value is stored as typed.
        strValores = Separadores(strValores)
        ' IOerror takes whatever WritDatos returns, so it reflects only this insert.
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub ModificaReg()
        strTabla = tInv04Par
        ' Company and agency are the key, so they form the filter and are left out of the SET
        ' list.
        strFiltro = "I04CIA=" & I04Cia & " and I04AGE=" & I04Age
        strValores = "I04FinDia = '" & Txt(I04FinDia) & "'; I04FQTI = '" & Txt(I04FQTI) & "'; I04Fo1 = " & _
                     I04Fo1 & "; I04CpbI = " & I04CpbI & "; I04Si1 = " & I04Si1 & "; " & _
                     "I04Si2 = " & I04Si2 & "; I04Si3 = " & I04Si3 & "; I04Agl = " & I04Agl & "; I04Cost = '" & Txt(I04Cost) & "'; " & _
                     "I04Fact = '" & Txt(I04Fact) & "'; I04ChKl = '" & Txt(I04ChKl) & "'; I04TpDv = '" & Txt(I04TpDv) & "'; " & _
                     "I04FaTp = '" & Txt(I04FaTp) & "'; I04Back = '" & Txt(I04Back) & "'; I04LprU = '" & Txt(I04LprU) & "'; " & _
                     "I04LprN = " & I04LprN & "; I04CrD = '" & Txt(I04CrD) & "'; I04FinDCxC = '" & Txt(I04FinDCxC) & "'; " & _
                     "I04FQTC = '" & Txt(I04FQTC) & "'; " & _
                     "I04CpbC = " & I04CpbC & "; I04Sc1 = " & I04Sc1 & "; I04Sc2 = " & I04Sc2 & "; I04Sc3 = " & I04Sc3
        Modificar()
    End Sub
    ''' <summary>
    ''' Runs with whatever strTabla, strFiltro and strValores the caller left, so ModificaReg and
    ''' ModificarAut must set all three first.
    ''' </summary>
    Public Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv04Par
        strFiltro = "I04CIA=" & I04Cia & " and I04AGE=" & I04Age
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    '--- Rutinas para el Manejo de Numeraciones Automaticas
    Public Sub Nuevo_Numero_Autxx(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pQue As Integer, ByRef pNro As Integer)
        '---------------------------------------------------------------------
        'Objetivo del Programa:
        '   Controlar la correcta asignacion de numeros correlativos, en
        '   forma interrelacionada para evitar repetidos accediendo varias
        '   personas en forma simultanea a los mismos.
        '---------------------------------------------------------------------
        HayError = False : I04Cia = pCia : I04Age = pAge : w04QuePide = pQue : pNro = 0 : w04QueCampo = ""
        Select Case w04QuePide
            ' Only code 1 maps to a counter column. Any other code ends at once with HayError set.
            Case 1 : w04QueCampo = "I04Fo1"
            Case Else : HayError = True : TxtError = "Debe Colocar Valor Valido en 'QuePide'"
        End Select

        If Not HayError Then
            ' Each pass reads the current counter and then raises it only if it still holds the
            ' value read. If another user took the number in between, no row changes and the loop
            ' reads again. It leaves on success, when the parameter row is missing or when the
            ' update fails.
            Do
                LeerAut()
                If HayError Then Exit Do
                ModificarAut()
                If IOerror Then HayError = True : TxtError = "Error al Actualizar Numeracion Automatica INV04Par" : Exit Do
                ' The count Conex reports after the update is used to tell success. Example: the
                ' counter holds 57, so the filter asks for 57 and sets 58, and pNro becomes 58. If
                ' another user already made it 58, the count is 0 and the next pass reads 58 and
                ' tries for 59.
                If Conex.CantRegAct > 0 Then
                    w04NewNro += 1 : pNro = w04NewNro : Exit Do
                End If
            Loop
        End If
    End Sub

    Public Sub LeerAut()
        ' The column name is trimmed and upper-cased before it is used in both the column list and
        ' the update.
        w04QueCampo = UCase(w04QueCampo.Trim)
        strTabla = tInv04Par : strCampos = w04QueCampo
        strFiltro = "I04CIA=" & I04Cia & " and I04AGE=" & I04Age
        Dt04p = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        If Dt04p.Rows.Count < 1 Then
            Existe = False : HayError = True : TxtError = "No Existe el Registro de Asignacion de Numeros Automaticos INV04Par"
        Else
            ' The value read is kept in w04NewNro, and ModificarAut then uses it as the condition
            ' of its update.
            w04NewNro = Dt04p.Rows(0).Item(w04QueCampo)
        End If
    End Sub

    ''' <summary>
    ''' Doubles each apostrophe so a text value stays inside its single quotes. For example, D'Agua
    ''' becomes D''Agua.
    ''' </summary>
    Private Function Txt(ByVal p As String) As String
        Return Replace(p, "'", "''")
    End Function

    Private Sub ModificarAut()
        strTabla = tInv04Par
        ' The increment happens in the database, and the filter on the value read makes the update
        ' match no row if another user changed the counter first.
        strValores = w04QueCampo & " = (" & w04QueCampo & " + 1)"
        strFiltro = "I04CIA=" & I04Cia & " and I04AGE=" & I04Age & " AND " & w04QueCampo & " = " & w04NewNro
        Modificar()
    End Sub

End Class

Public Class clInv05
    Public strTabla, strCampos, strValores, strFiltro, strOrden As String, MasFiltro As String = ""
    'masFiltro usado para Filtros DE GENERACION
    Public Dt05t As DataTable = Nothing, Dt05i As DataTable = Nothing, Dt05f As DataTable = Nothing
    Public Dt05c As DataTable = Nothing, Dt05n As DataTable = Nothing : Dim wFilt As String
    Public ACInv05 As AutoCompleteStringCollection = Nothing
    Public Existe As Boolean = False, IOerror As Boolean = False, HayError As Boolean = False, TxtError As String = ""
    ''' <summary>
    ''' wDes and wHas bound the transaction numbers read when no single number is set. w05LOK is the
    ''' lock mark that the generation filters exclude.
    ''' </summary>
    Private wDes As Integer = 0, wHas As Integer = 999, w05LOK As String = "S"
    Private PrgTitulo As String = "clInv05: Mant. de Transacciones "
    Public I05TRN As Integer = 0, I05NOM As String = " ", I05LOK As String = "N", I05NIV As Integer = 9, I05PRN As String = "N", I05PQD As Integer = 0
    Public I05TRX As Integer = 0, I05ISG As String = "+", I05IEX As Integer = 0, I05IXX As Integer = 0
    Public I05AGE As String = "N", I05CAP As String = "N", I05CHK As String = "N"
    Public I05ORI As Integer = 0, I05CSG As String = "+", I05CEX As Integer = 0, I05COR As Integer = 0, I05CORt As String
    Public I05Trn1 As String, I05Trn2 As String
    ''' <summary>
    ''' The trailing space lets LeeRegTrn append the alias "a " directly after the table name.
    ''' </summary>
    Dim tInv05Trn As String = "INV05TRN "
    Public Sub New()
        ' Users below level 2 have rows marked "*" hidden from them. Everyone else has rows marked
        ' "S" hidden.
        If SegSagu.Wp03a.P03aNIV < 2 Then
            w05LOK = "*"
        End If
        If Conex.parCualMotor = 3 Then
            tInv05Trn = SegSagu.Wp01a.P01LInvD & "." & tInv05Trn
        End If
        strTabla = "" : strCampos = "*" : strFiltro = "" : MasFiltro = ""
    End Sub
    Public Overloads Sub LeeRegTrn(ByRef pDt As DataTable)
        strTabla = tInv05Trn & "a "
        ' I05CORt is read as a blank column so that Completar has a place to store its display
        ' label.
        strCampos = "a.*, ' ' as I05CORt"
        ' A set I05TRN reads that one number and ignores the range and MasFiltro.
        If I05TRN > 0 Then
            strFiltro = "I05TRN = " & I05TRN
        Else
            strFiltro = "I05Trn >= " & wDes
            ' A wHas of 0 drops the upper bound.
            If wHas > 0 Then strFiltro += " And I05Trn <= " & wHas
            ' MasFiltro is appended as is, so it must begin with its own " And".
            If MasFiltro.Length > 0 Then strFiltro += MasFiltro
        End If


        strOrden = "Order By I05Trn"
        Existe = False
        pDt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Labels are filled in before the first row is copied, so I05CORt in the fields already
        ' holds the label.
        If pDt.Rows.Count > 0 Then Existe = True : Completar(pDt) : CargarRegistro(pDt.Rows(0))
    End Sub
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I05TRN = wr("I05Trn") : I05NOM = wr("I05NOM").trim : I05LOK = wr("I05LOK") : I05NIV = wr("I05NIV") : I05PRN = wr("I05PRN") : I05PQD = wr("I05PQD")
        I05TRX = wr("I05TRX") : I05ISG = wr("I05ISG") : I05IEX = wr("I05IEX") : I05IXX = wr("I05IXX")
        I05AGE = wr("I05AGE") : I05CAP = wr("I05CAP") : I05CHK = wr("I05CHK")
        I05ORI = wr("I05ORI") : I05CSG = wr("I05CSG") : I05CEX = wr("I05CEX") : I05COR = wr("I05COR") : I05CORt = wr("I05CORt")
        Descomponer()
    End Sub
    ''' <summary>
    ''' Splits the number into its first digit and the rest. For example, 305 gives "3" and "05",
    ''' and 0 gives "0" and "".
    ''' </summary>
    Private Sub Descomponer()
        I05Trn2 = I05TRN.ToString : I05Trn1 = I05Trn2.Substring(0, 1) : I05Trn2 = I05Trn2.Remove(0, 1)
    End Sub

    ''' <summary>
    ''' Fills five caches: Dt05t with all types from 0 to 999, Dt05i with 100–199, Dt05f with
    ''' 200–299, Dt05n with 300–399 where I05Cex is 1, and Dt05c with 300–399 where I05Cex is 2. All
    ''' but the first skip locked rows and rows below the user's level.
    ''' </summary>
    Public Sub CargarTodas()
        I05TRN = 0 : wDes = 0 : wHas = 999
        '******************************************************************************************
        '--- Todas
        MasFiltro = ""
        LeeRegTrn(Dt05t)
        '--- Facturar (Inventario)
        MasFiltro = " And I05Lok <> '" & w05LOK & "' and I05Niv >= " & SegSagu.Wp03a.P03aNIV
        Cargar_Comun(100, 199, Dt05i)
        '--- Facturar (Industria) ''' .. Desde ahora utilizada para 'Emision de Ordenes de Producción' y 'Registro de Gastos'
        MasFiltro = " And I05Lok <> '" & w05LOK & "' and I05Niv >= " & SegSagu.Wp03a.P03aNIV
        Cargar_Comun(200, 299, Dt05f)
        '--- Dinero (Debito)
        MasFiltro = " And I05Lok <> '" & w05LOK & "' and I05Niv >= " & SegSagu.Wp03a.P03aNIV & " and I05Cex = 1 "
        Cargar_Comun(300, 399, Dt05n)
        '--- Dinero (Credito)
        MasFiltro = " And I05Lok <> '" & w05LOK & "' and I05Niv >= " & SegSagu.Wp03a.P03aNIV & " and I05Cex = 2 "
        Cargar_Comun(300, 399, Dt05c)
        '******************************************************************************************
        I05TRN = 0 : wDes = 0 : wHas = 999 : strFiltro = "" : MasFiltro = ""
    End Sub

    ''' <summary>
    ''' Reads with whatever MasFiltro the caller set beforehand.
    ''' </summary>
    Public Sub Cargar_Comun(ByVal pDes As Integer, ByVal pHas As Integer, ByRef pDat As DataTable)
        I05TRN = 0 : wDes = pDes : wHas = pHas
        LeeRegTrn(pDat)
    End Sub

    Public Sub GrabaReg()
        strTabla = tInv05Trn
        ' Only 17 stored columns are written. I05CORt exists only as a display label.
        strCampos = "(I05TRN, I05NOM, I05LOK, I05NIV, I05PRN, I05PQD, I05TRX, I05ISG, I05IEX, I05IXX, " & _
                     "I05AGE, I05CAP, I05CHK, I05ORI, I05CSG, I05CEX, I05COR)"
        strValores = "(" & I05TRN & "; '" & Txt(I05NOM) & "'; '" & Txt(I05LOK) & "'; " & I05NIV & "; '" & Txt(I05PRN) & "'; " & I05PQD & "; " & _
                          I05TRX & "; '" & Txt(I05ISG) & "'; " & I05IEX & "; " & I05IXX & "; '" & Txt(I05AGE) & "'; '" & Txt(I05CAP) & "'; '" & Txt(I05CHK) & "'; " & _
                          I05ORI & "; '" & Txt(I05CSG) & "'; " & I05CEX & "; " & I05COR & ")"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub ModificarReg()
        ' I05TRN is the key, so it is used for the filter and is not changed.
        strTabla = tInv05Trn : strFiltro = "I05TRN = " & I05TRN
        strValores = "I05NOM = '" & Txt(I05NOM) & "'; I05LOK = '" & Txt(I05LOK) & "'; I05NIV = " & I05NIV & "; I05PRN = '" & Txt(I05PRN) & "'; I05PQD = " & I05PQD & "; " & _
                    "I05TRX = " & I05TRX & "; I05ISG = '" & Txt(I05ISG) & "'; I05IEX = " & I05IEX & "; I05IXX = " & I05IXX & "; " & _
                    "I05AGE = '" & Txt(I05AGE) & "'; I05CAP = '" & Txt(I05CAP) & "'; I05CHK = '" & Txt(I05CHK) & "'; " & _
                    "I05ORI = " & I05ORI & "; I05CSG = '" & Txt(I05CSG) & "'; I05CEX = " & I05CEX & "; I05COR = " & I05COR
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Private Function Txt(ByVal p As String) As String
        Return Replace(p, "'", "''")
    End Function
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv05Trn : strFiltro = "I05TRN = " & I05TRN
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' The lookup runs on the cached Dt05t, so changes saved after the first CargarTodas are not
    ''' seen here.
    ''' </summary>
    Public Sub UbicarEnDtTodas(ByVal pTrn As Integer)
        '--- Carga Dt Unicamente en caso de no Estar Inicializado 
        If Dt05t Is Nothing Then CargarTodas()

        Existe = False : TxtError = "(clInv05) No Existe la Transaccion: " & pTrn.ToString : wFilt = "I05TRN = " & pTrn
        Dim wRow As DataRow() = Dt05t.Select(wFilt)
        If wRow.Count > 0 Then
            Existe = True : TxtError = "" : CargarRegistro(wRow(0))
        Else
            ' On a miss only the number and name are cleared, and the other fields keep the values
            ' of the last transaction loaded.
            I05TRN = 0 : I05NOM = " "
        End If
    End Sub
    ''' <summary>
    ''' Searches only the cache passed in, such as Dt05i, so a transaction from another range counts
    ''' as missing. A table that is Nothing leaves Existe False with the message set, and the fields
    ''' are not changed.
    ''' </summary>
    Public Sub UbicarEnDt(ByRef pDtt As DataTable, ByVal pTrn As Integer)
        Existe = False
        TxtError = "(clInv05) No Existe Transaccion: " & pTrn.ToString & " o no pertence a este modulo"
        If pDtt Is Nothing Then Exit Sub

        wFilt = "I05TRN = " & pTrn
        Dim wRow As DataRow() = pDtt.Select(wFilt)
        If wRow.Count > 0 Then
            Existe = True : TxtError = "" : CargarRegistro(wRow(0))
        End If
    End Sub
    Private Sub Completar(ByRef pDt As DataTable)
        Dim wTrn, wCor As Integer, wCsg, wCsgN As String, wRowT As DataRow
        For Each wRowT In pDt.Rows
            wTrn = wRowT("I05TRN") : wCor = wRowT("I05Cor") : wCsg = wRowT("I05Csg")
            ' Types below 200 use the inventory sign I05Isg and a fixed text. The rest are named
            ' from their I05Cor code and use the sign I05Csg.
            If wTrn < 200 Then
                wCsg = wRowT("I05Isg") : wCsgN = "00-Mov.Inv."
            Else
                Select Case wCor
                    Case 1 : wCsgN = "01-Venta Contado"
                    Case 2 : wCsgN = "02-Venta Credito"
                    Case 4 : wCsgN = "04-Devolucion"
                    Case 5 : wCsgN = "05-Cheque Dev."
                    Case 9 : wCsgN = "09-Nota Debito"
                    Case 11 : wCsgN = "11-Dinero Efectivo"
                    Case 12 : wCsgN = "12-Dinero Cheque"
                    Case 13 : wCsgN = "13-Dinero T/Debito"
                    Case 14 : wCsgN = "14-Dinero T/Credito"
                    Case 15 : wCsgN = "15-Dinero Deposito"
                    Case 16 : wCsgN = "16-Dinero Transfer"
                    Case 17 : wCsgN = "17-Solo Impuesto"
                    Case 18 : wCsgN = "18-Ajuste/No Dinero"
                    Case 19 : wCsgN = "19-Nota Credito"
                    Case Else : wCsgN = wCor.ToString & "-*** Error ***"
                End Select
            End If
            ' Example: type 305 with I05Cor 11 and sign "+" is labelled "(+)  11-Dinero Efectivo".
            wCsgN = "(" & wCsg.Trim & ")  " & wCsgN
            wRowT("I05CORt") = wCsgN
        Next : pDt.AcceptChanges()
    End Sub

    Public Sub CreaACInv05(ByRef pDtt As DataTable)
        ACInv05 = New AutoCompleteStringCollection
        For Each wRow As DataRow In pDtt.Rows
            ' Each entry has the form "Name||Number", for example "Ventas||101", and SeparaAcInv05
            ' splits it back apart.
            ACInv05.Add(wRow("I05Nom") & "||" & wRow("I05Trn"))
            ' Only the first row is loaded, since loading it makes I05TRN nonzero, unless that
            ' row's number is 0.
            If I05TRN = 0 Then CargarRegistro(wRow)
        Next
    End Sub
    Public Sub SeparaAcInv05(ByRef wJunto As String, ByRef wNam As String, ByRef wCod As Integer)
        wNam = "" : wCod = 0
        Try
            ' The name is assigned before the code, so input without "||" or with a non-numeric
            ' code sets HayError and leaves the trimmed text in wNam and 0 in wCod.
            Dim wArray() As String = Split(wJunto, "||") : wNam = wArray(0).Trim : wCod = wArray(1)
            HayError = False
        Catch ex As Exception : HayError = True
        End Try
    End Sub

End Class
