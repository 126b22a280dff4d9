' Reads, inserts, updates and deletes rows of the Inv42Mov movement table through Conex. The
' public fields serve both as query inputs and as the loaded record. A read runs Arma_Tabla,
' Arma_Campos, Arma_Filtro and Arma_Orden to fill the str* fields, passes them to Conex, and
' copies the first returned row into the fields through CargarRegistro, while Dt42m keeps every
' returned row. Lee_Reg42_Con_22y29 adds existence and first-layer cost data to each row;
' Colocar_Costo then uses it to fill missing costs and totals and writes each row back through
' Modificar_Costo. Actualiza_Existencia walks the same Dt42m rows to post quantities through
' clInv22, and IOerror holds what Conex returned from the last write, update or delete.
Option Strict Off
Option Explicit On

Imports LanmedexFact
Imports LanmedexFact.FacDTMem
Imports LanmedexFact.SegLanmedex

Public Class clInv42
    Private ww22 As clInv22 = Nothing
    Private ww41 As clInv41 = Nothing
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    ''' <summary>
    ''' Once this holds more than ten characters, Arma_Orden keeps it, so a caller can supply its
    ''' own Order by clause. Because Arma_Orden also stores its own choice here, later reads on the
    ''' same instance reuse that order until strOrden is cleared.
    ''' </summary>
    Public strOrden As String
    Public StrLibre As String
    Public Dt42m As DataTable = Nothing
    ''' <summary>
    ''' Used as the loop variable in Actualiza_Existencia and Colocar_Costo; Actualiza_Existencia_22
    ''' takes the values it passes to clInv22 from this field, so it expects the loop to have set it
    ''' to the current row.
    ''' </summary>
    Dim dr As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public FechaDes As String = ""
    Public FechaHas As String = ""
    Public PrgTitulo As String = " ClInv42 - Mov. Interno de Productos "

    Public I42IdeR As Integer = 0   'Numero Interno de registro grupos para busquedas
    Public I42IdeR1 As Integer = 0  'Numero Interno de registro detalle
    Public I42Cia As Integer = 0
    Public I42Age As Integer = 0
    Public I42Doc As Integer = 0
    Public I42Que As Integer = 0
    Public I42Aut As Integer = 0
    Public I42Feh As String = ""
    ''' <summary>
    ''' Declared as String with a default of "0", yet Arma_Orden and Arma_Filtro compare it with 0.
    ''' Under Option Strict Off the text is converted to a number for that comparison, so it must
    ''' hold numeric text.
    ''' </summary>
    Public I42Trn As String = 0
    Public I42Ag3 As Integer = 0
    Public I42Clt As Integer = 0
    Public I42Ven As Integer = 0
    Public I42Tip As Integer = 0
    Public I42Cod As Integer = 0
    Public I42Prv As Integer = 0
    Public I42Fab As String = " "
    Public I42Ser As String = " "
    Public I42Vcm As String = ""
    Public I42Seq As Integer = 0
    Public I42VcmSi As String = "N"
    Public I42Tda As Integer = 1
    Public I42Fx2 As Integer = 1
    Public I42Lin As Integer = 0
    Public I42Sln As Integer = 0
    Public I42Can As Integer = 0
    Public I42CanF As Integer = 0
    Public I42Cos As Decimal = 0
    Public I42Cus As Decimal = 0
    Public I42Imp As Decimal = 0
    Public I42ImpD As Decimal = 0
    Public I42Cot As Decimal = 0
    Public I42CotD As Decimal = 0
    Public I42Imt As Decimal = 0
    Public I42ImtD As Decimal = 0
    ''' <summary>
    ''' Actualiza_Existencia_22 skips rows whose I42St1 equals 1. Graba_Reg42 writes both status
    ''' fields unquoted, as bare values in the insert.
    ''' </summary>
    Public I42St1 As String = 0
    Public I42St2 As String = 0
    Public I42Err As Integer = 0
    '-------- Campos Adicionales
    Public I05Nom As String = " "
    Public I05Iex As Integer = 0
    Public I05Ixx As Integer = 0
    '-------- Campos Adicionales
    Public I21Nam As String = " "
    Public I21Fab As String = " "
    Public I21Cop As Decimal = 0
    Public I21CopD As Decimal = 0
    '-------- Campos Adicionales
    Public I22Ex1 As Integer = 0
    Public I22Ex2 As Integer = 0
    Public I22Ex3 As Integer = 0
    Public I22Ex7 As Integer = 0
    Public I22Ex9 As Integer = 0
    Public I22Exi As Integer = 0
    Public I22Ubi As String = ""
    Public I22Ubi2 As String = ""
    Public I22Ubi3 As String = ""
    '--------------------------
    Public I29Ex2 As Integer = 0
    Public I29Exi As Integer = 0
    Public I29Cos As Decimal = 0
    Public I29Cus As Decimal = 0


    ''' <summary>
    ''' Every table name ends with a space so the builders can append an alias letter or a keyword
    ''' directly. For example, tInv42m &amp; "a Left Join" gives "Inv42Mov a Left Join"; without the
    ''' space the name would merge with the alias or with WHERE.
    ''' </summary>
    Dim tInv05t As String = "Inv05Trn "
    Dim tInv20p As String = "Inv20Prd "
    Dim tInv21f As String = "Inv21Fab "
    Dim tInv22e As String = "Inv22Exi "
    Dim tInv29c As String = "Inv29Cap "
    Dim tInv41h As String = "Inv41Hed "
    Dim tInv42m As String = "Inv42Mov "

    Public Sub New()
        ' When Conex.parCualMotor is 3, each table name is prefixed with the trimmed
        ' SegLanmedex.Wp01a.P01LInvD value and a dot; any other value leaves the bare names.
        If Conex.parCualMotor = 3 Then
            tInv05t = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv05t
            tInv20p = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv20p
            tInv21f = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv22e = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv22e
            tInv29c = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv29c
            tInv41h = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv41h
            tInv42m = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv42m
        End If
        ' The company starts as FacDTMem.ww01a.I01Cia, and Arma_Filtro restores that value
        ' whenever a caller has set I42Cia to 0.
        I42Cia = FacDTMem.ww01a.I01Cia
        strTabla = ""
        strFiltro = ""
        strOrden = ""
    End Sub

    '--------------------------------
    Public Sub Lee_Reg42()
        ' Existe is reset first so a query with no rows leaves it False. The four builders must
        ' run before Leer_Datos because it only passes the str* fields on.
        Existe = False
        Arma_Tabla()
        Arma_Campos()
        Arma_Filtro()
        Arma_Orden()
        Leer_Datos()

    End Sub
    Private Sub Leer_Datos()
        Dt42m = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Only the first row is copied into the fields; callers that need the other rows iterate
        ' Dt42m.
        If Dt42m.Rows.Count > 0 Then
            Existe = True
            Dim wr = Dt42m.Rows(0)
            Call CargarRegistro(wr)
        End If
    End Sub
    Private Sub Arma_Tabla()
        '-------------------------------
        strTabla = tInv42m & "a Left Join " & tInv05t & "t On I05Trn=I42Trn Left Join " & tInv21f & "f On I21Cia=I42Cia and I21Tip=I42Tip and I21Cod=I42Cod and I21Prv=I42Prv and I21Sor=0 Left Join " & tInv22e & "e On I22Cia=I42Cia and I22Tip=I42Tip and I22Cod=I42Cod and I22Prv=I42Prv and I22Age=I42Age "

    End Sub
    Private Sub Arma_Campos()
        '----------------
        strCampos = "a.*,  Trim(I05Nom) As I05Nom, I05Iex, I05Ixx, Trim(I21Nam) As I21Nam, Trim(I21Fab) As I21Fab, I21Cop, I21CopD, I22Ex1, I22Ex2, I22Ex3, I22Ex7, I22Ex9, I22Ubi, I22Ubi2, I22Ubi3 "
        '--------------------
    End Sub
    Private Sub Arma_Orden()
        If strOrden.Length > 10 Then Exit Sub
        ' Group reads sort by sequence within the group; transaction reads add the date as the
        ' last key; otherwise rows sort by company, agency and product.
        If I42IdeR > 0 Then
            strOrden = "Order by I42Seq, I42Fab, I42Tip, I42Cod, I42Prv"
        ElseIf I42Trn > 0 Then
            strOrden = "Order by I42Cia, I42Trn, I42Tip, I42Cod, I42Prv, I42Feh "
        Else
            strOrden = "Order by I42Cia, I42Age, I42Tip, I42Cod, I42Prv"
        End If
    End Sub
    Private Sub Arma_Filtro()
        ' Trimming first turns the one-space default into an empty string, so an unset I42Fab adds
        ' no manufacturer condition.
        I42Fab = I42Fab.Trim
        If I42Cia = 0 Then I42Cia = FacDTMem.ww01a.I01Cia
        ' The record ids take priority. With I42IdeR set, only the group is filtered, plus the
        ' line when I42IdeR1 is also set, and every other field is ignored. For example, I42IdeR =
        ' 7 and I42IdeR1 = 3 give "I42IdeR = 7 and I42IdeR1 = 3"; I42IdeR1 alone selects a single
        ' line.
        If I42IdeR > 0 Then
            strFiltro = "I42IdeR = " & I42IdeR
            If I42IdeR1 > 0 Then
                strFiltro += " and I42IdeR1 = " & I42IdeR1
            End If
        ElseIf I42IdeR1 > 0 Then
            strFiltro = "I42IdeR1 = " & I42IdeR1
        Else
            ' Otherwise the filter starts from the company and adds one equality per non-zero
            ' field. For example, company 1 with I42Age = 2 and I42Tip = 5 gives "I42Cia = 1 and
            ' I42Age = 2 and I42Tip = 5".
            strFiltro = "I42Cia = " & I42Cia
            If I42Age > 0 Then strFiltro += " and I42Age = " & I42Age
            If I42Ag3 > 0 Then strFiltro += " and I42Ag3 = " & I42Ag3
            If I42Doc > 0 Then strFiltro += " and I42Doc = " & I42Doc
            If I42Que > 0 Then strFiltro += " and I42Que = " & I42Que
            If I42Aut > 0 Then strFiltro += " and I42Aut = " & I42Aut
            If I42Trn > 0 Then strFiltro += " and I42Trn = " & I42Trn
            If I42Tip > 0 Then strFiltro += " and I42Tip = " & I42Tip
            If I42Cod > 0 Then strFiltro += " and I42Cod = " & I42Cod
            If I42Prv > 0 Then strFiltro += " and I42Prv = " & I42Prv
            If I42Clt > 0 Then strFiltro += " and I42Clt = " & I42Clt
            ' Single quotes are doubled inside the quoted values. A date bound applies only when
            ' it is exactly ten characters long, so any other length, including empty, leaves that
            ' end of the range open.
            If I42Fab.Length > 0 Then strFiltro += " and I42Fab = '" & Replace(I42Fab, "'", "''") & "'"
            If FechaDes.Length = 10 Then strFiltro += " and I42Feh >= '" & Replace(FechaDes, "'", "''") & "'"
            If FechaHas.Length = 10 Then strFiltro += " and I42Feh <= '" & Replace(FechaHas, "'", "''") & "'"
        End If
    End Sub
    Public Sub Lee_Can_Sep()
        Existe = False
        Arma_Tabla()
        Arma_Campos()
        Arma_Filtro()
        Arma_Orden()
        ' Two selects over the same join split the quantity by sign into I42Cans (positive) and
        ' I42CanR (negative); rows with I42Can = 0 match neither half and are left out. The order
        ' clause is appended once, after the second select, so it sorts the combined result, and
        ' UNION drops rows that are identical in every column.
        StrLibre = "Select " & strCampos.Trim & ", (I42Can) as I42Cans, 0 as I42CanR " _
                 & "From " & strTabla & "Where " & strFiltro & " and I42Can > 0  " _
         & "UNION Select " & strCampos.Trim & ", 0 as I42Cans, (I42Can) as I42CanR " _
                 & "From " & strTabla & "Where " & strFiltro & " and I42Can < 0 " & strOrden
        Dt42m = Conex.LeerLibre(StrLibre)
        If Dt42m.Rows.Count > 0 Then
            Existe = True
            Dim dr = Dt42m.Rows(0)
            Call CargarRegistro(dr)
        End If
    End Sub
    'Lee los registros de la tabla 42 con datos de existencia
    Public Sub Lee_Reg42_Con_22y29()
        ' Mov_22e adds the five existence columns into I22Exi; for example, 5, 3, 0, 0 and 0 give
        ' 8. Mov_29c numbers each company, agency and product's rows with positive I29Ex2 by
        ' I29Finc, then I29Cus, then I29Cos. Only RowNum = 1 is joined as c, so c carries the
        ' costs of the earliest such row. Mov_29t sums the positive I29Ex2 per key into I29Exi.
        StrLibre = "WITH Mov_22e AS (SELECT I22Cia, I22Age, I22Tip, I22Cod, I22Prv, I22Ex1, I22Ex2, I22Ex3, I22Ex7, I22Ex9, " _
               & "(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) AS I22Exi FROM " & tInv22e & "), " &
                "Mov_29c AS (SELECT I29Cia, I29Age, I29Tip, I29Cod, I29Prv, I29Finc, I29Cos, I29Cus, I29Ex2, " _
               & "ROW_NUMBER() OVER (PARTITION BY I29Cia, I29Age, I29Tip, I29Cod, I29Prv ORDER BY " _
               & "I29Finc, I29Cus, I29Cos) AS RowNum FROM " & tInv29c & "WHERE I29Ex2 > 0 ), " &
                "Mov_29t AS (SELECT I29Cia, I29Age, I29Tip, I29Cod, I29Prv, SUM(I29Ex2) AS I29Exi " _
               & "FROM " & tInv29c & "WHERE I29Ex2 > 0 GROUP BY I29Cia, I29Age, I29Tip, I29Cod, I29Prv) " _
               & "SELECT a.*, Trim(I05Nom) As I05Nom, I05Iex, I05Ixx, " _
               & "Trim(I21Nam) As I21Nam, Trim(I21Fab) As I21Fab, I21Cop, I21CopD,  " _
              & "b.I22Cod, COALESCE(b.I22Ex1, 0) AS I22Ex1, COALESCE(b.I22Ex2, 0) AS I22Ex2, " _
               & "COALESCE(b.I22Ex3, 0) AS I22Ex3, COALESCE(b.I22Ex7, 0) AS I22Ex7, COALESCE(b.I22Ex9, 0) " _
               & "AS I22Ex9, COALESCE(b.I22Exi, 0) AS I22Exi, COALESCE(d.I29Exi, 0) AS I29Exi, " _
               & "COALESCE(c.I29Cos, 0) AS I29Cos, COALESCE(c.I29Cus, 0) AS I29Cus, COALESCE(c.I29Ex2, 0) " _
               & "AS I29Ex2, COALESCE(c.I29Finc, '0001-01-01') AS I29Finc FROM " & tInv42m & "a Left Join " & tInv05t & "t On t.I05Trn = a.I42Trn " _
               & "Left Join " & tInv21f & "f On f.I21Cia = I42Cia and f.I21Tip = I42Tip and f.I21Cod = I42Cod and f.I21Prv = I42Prv and f.I21Sor=0 " _
                & "LEFT JOIN Mov_22e b ON b.I22Cia = a.I42Cia AND b.I22Tip = a.I42Tip " _
               & "AND b.I22Cod = a.I42Cod AND b.I22Prv = a.I42Prv AND b.I22Age = a.I42Age LEFT JOIN " _
                & "(SELECT * FROM Mov_29c WHERE RowNum = 1) c ON c.I29Cia = a.I42Cia AND c.I29Tip = a.I42Tip " _
               & "AND c.I29Cod = a.I42Cod AND c.I29Prv = a.I42Prv AND c.I29Age = a.I42Age LEFT JOIN " _
                & "Mov_29t d ON d.I29Cia = a.I42Cia AND d.I29Tip = a.I42Tip " _
               & "AND d.I29Cod = a.I42Cod AND d.I29Prv = a.I42Prv AND d.I29Age = a.I42Age " _
               & "WHERE I42IdeR = " & I42IdeR & " ORDER BY " _
               & "a.I42Cia, a.I42Age, a.I42Doc, a.I42Tip, a.I42Cod, a.I42Prv "
        ' This read filters only by I42IdeR, does not use Arma_Filtro and loads no row into the
        ' fields; COALESCE turns unmatched joins into zeros, or '0001-01-01' for I29Finc.
        ' Colocar_Costo later reads these rows from Dt42m.
        Existe = False
        Dt42m = Conex.LeerLibre(StrLibre)
        If Dt42m.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub
    ''' <summary>
    ''' Each I42 column is assigned without a guard, so a missing column or a DBNull there throws
    ''' out of the method; I42CanF is not loaded from the row.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        '------------------------
        '---- Cargar Reg 42 ---
        '------------------------
        I42IdeR = wr.Item("I42IDER")
        I42IdeR1 = wr.Item("I42IDER1")
        I42Cia = wr.Item("I42Cia")
        I42Age = wr.Item("I42Age")
        I42Doc = wr.Item("I42Doc")
        I42Que = wr.Item("I42Que")
        I42Aut = wr.Item("I42Aut")
        I42Feh = wr.Item("I42Feh")
        I42Trn = wr.Item("I42Trn")
        I42Ag3 = wr.Item("I42Ag3")
        I42Clt = wr.Item("I42Clt")
        I42Ven = wr.Item("I42Ven")
        I42Tip = wr.Item("I42Tip")
        I42Cod = wr.Item("I42Cod")
        I42Prv = wr.Item("I42Prv")
        I42Fab = wr.Item("I42Fab")
        I42Ser = wr.Item("I42Ser")
        I42Vcm = wr.Item("I42Vcm")
        I42Seq = wr.Item("I42Seq")
        I42VcmSi = wr.Item("I42VcmSi")
        I42Tda = wr.Item("I42Tda")
        I42Fx2 = wr.Item("I42Fx2")
        I42Lin = wr.Item("I42Lin")
        I42Sln = wr.Item("I42Sln")
        I42Can = wr.Item("I42Can")
        I42Cos = wr.Item("I42Cos")
        I42Cus = wr.Item("I42Cus")
        I42Imp = wr.Item("I42Imp")
        I42ImpD = wr.Item("I42ImpD")
        I42Cot = wr.Item("I42Cot")
        I42CotD = wr.Item("I42CotD")
        I42Imt = wr.Item("I42Imt")
        I42ImtD = wr.Item("I42ImtD")
        I42St1 = wr.Item("I42St1")
        I42St2 = wr.Item("I42St2")
        I42Err = wr.Item("I42Err")
        ' The joined columns are missing when the row comes from a query without them, and a
        ' DBNull from an unmatched left join also throws on assignment. Either case falls back to
        ' the defaults below.
        Try
            I05Nom = wr.Item("I05Nom")
            I05Iex = wr.Item("I05Iex")
            I05Ixx = wr.Item("I05Ixx")
        Catch ex As Exception
            I05Nom = " "
            I05Iex = 0
            I05Ixx = 0
        End Try
        Try
            I21Nam = wr.Item("I21Nam")
            I21Fab = wr.Item("I21Fab")
            I21Cop = wr.Item("I21Cop")
            I21CopD = wr.Item("I21CopD")
        Catch ex As Exception
            I21Nam = " "
            I21Fab = " "
            I21Cop = 0
            I21CopD = 0
        End Try
        Try
            I22Ex1 = wr.Item("I22Ex1")
            I22Ex2 = wr.Item("I22Ex2")
            I22Ex3 = wr.Item("I22Ex3")
            I22Ex7 = wr.Item("I22Ex7")
            I22Ex9 = wr.Item("I22Ex9")
        Catch ex As Exception
            I22Ex1 = 0
            I22Ex2 = 0
            I22Ex3 = 0
            I22Ex7 = 0
            I22Ex9 = 0
        End Try
        Try
            ' When the row has no I22Exi, as with rows from Lee_Reg42, the value is rebuilt from
            ' the five values loaded just above, which are all 0 if their own read failed.
            I22Exi = wr.Item("I22Exi")
        Catch ex As Exception
            I22Exi = I22Ex1 + I22Ex2 + I22Ex3 + I22Ex7 + I22Ex9
        End Try
        Try
            I22Ubi = wr.Item("I22Ubi")
            I22Ubi2 = wr.Item("I22Ubi2")
            I22Ubi3 = wr.Item("I22Ubi3")
        Catch ex As Exception
            I22Ubi = " "
            I22Ubi2 = " "
            I22Ubi3 = " "
        End Try
        Try
            I29Ex2 = wr.Item("I29Ex2")
            I29Cos = wr.Item("I29Cos")
            I29Cus = wr.Item("I29Cus")
        Catch ex As Exception
            I29Ex2 = 0
            I29Cos = 0
            I29Cus = 0
        End Try
        Try
            I29Exi = wr.Item("I29Exi")
        Catch ex As Exception
            I29Exi = 0
        End Try
    End Sub
    Public Sub Graba_Reg42()
        ' A new line number is requested under "I00IDE2" only when I42IdeR1 is 0, so a caller-set
        ' value is kept. I42IdeR is not assigned here and must be set beforehand.
        Call Nuevo_Numero_IdeR1()
        strTabla = tInv42m
        strCampos = "(I42Ider, I42Ider1, I42CIA, I42AGE, I42DOC, I42QUE, I42AUT, I42Feh, I42Trn, " _
                  & "I42Ag3, I42Clt, I42Ven, I42Tip, I42Cod, I42Prv, I42Fab, I42Ser, I42Vcm, I42Seq, " _
                  & "I42VcmSi, I42Tda, I42Fx2, I42Lin, I42Sln, I42Can, I42Cos, I42Cus, I42Imp, I42ImpD, " _
                  & "I42Cot, I42CotD, I42Imt, I42ImtD, I42St1, I42St2, I42Err)"

        ' Values are joined with ";" so that the next two replaces can turn decimal commas into
        ' dots, for example 12,5 into 12.5, and then turn ";" into the column separator. The quoted
        ' text fields are kept as typed.
        strValores = "(" & I42IdeR & "; " & I42IdeR1 & "; " & I42Cia & "; " & I42Age & "; " & I42Doc & "; " _
                   & I42Que & "; " & I42Aut & "; '" & Replace(I42Feh, "'", "''") & "'; " & I42Trn & "; " _
                   & I42Ag3 & "; " & I42Clt & "; " & I42Ven & "; " & I42Tip & "; " & I42Cod & "; " _
                   & I42Prv & "; '" & Replace(I42Fab, "'", "''") & "'; '" & Replace(I42Ser, "'", "''") & "'; '" & Replace(I42Vcm, "'", "''") & "'; " & I42Seq & "; '" & Replace(I42VcmSi, "'", "''") & "'; " & I42Tda & "; " _
                   & I42Fx2 & "; " & I42Lin & "; " & I42Sln & "; " & I42Can & "; " & I42Cos & "; " & I42Cus & "; " _
                   & I42Imp & "; " & I42ImpD & "; " & I42Cot & "; " & I42CotD & "; " & I42Imt & "; " & I42ImtD & "; " _
                   & I42St1 & "; " & I42St2 & "; " & I42Err & ")"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    '------------------------------------------------------------
    Public Sub Modificar_Costo()
        strTabla = tInv42m
        ' Assignments are separated by ";" so Modificar can turn decimal commas into dots before
        ' turning ";" into commas. For example, I42Cos formatted as "2,5" reaches the update as
        ' 2.5.
        strValores = "I42Can = " & I42Can _
                 & "; I42CanF = " & I42CanF _
                 & "; I42Cos = " & I42Cos _
                 & "; I42Cus = " & I42Cus _
                 & "; I42Imp = " & I42Imp _
                 & "; I42ImpD = " & I42ImpD _
                 & "; I42Cot = " & I42Cot _
                 & "; I42CotD = " & I42CotD _
                 & "; I42Imt = " & I42Imt _
                 & "; I42ImtD = " & I42ImtD
        ' Both ids are in the filter, so only the line currently loaded in the fields is updated.
        strFiltro = "I42IdeR = " & I42IdeR & " And I42IdeR1 = " & I42IdeR1
        Call Modificar()
    End Sub
    '------------------------------------------------------------
    Public Sub Modificar()
        IOerror = False
        strTabla = tInv42m
        ' The order of these replaces matters: swapping them would also turn the new separators
        ' into dots. Callers that fill strValores themselves must separate assignments with ";",
        ' and any comma inside a quoted text value also becomes a dot.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv42m
        ' With I42IdeR set, the whole group is deleted, or one line when I42IdeR1 is also set.
        ' Otherwise the document given by company, agency and I42Doc is deleted, narrowed to one
        ' product only when I42Tip is above 0; with I42Tip at 0, every line of that document goes.
        If I42IdeR > 0 Then
            strFiltro = "I42IdeR = " & I42IdeR
            If I42IdeR1 > 0 Then strFiltro += " AND I42IdeR1 = " & I42IdeR1
        Else
            strFiltro = "I42CIA=" & I42Cia _
                 & " and I42AGE=" & I42Age _
               & " and I42DOC=" & I42Doc
            If I42Tip > 0 Then strFiltro += " AND I42TIP=" & I42Tip _
                 & " AND I42COD=" & I42Cod _
               & " AND I42PRV=" & I42Prv
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Private Sub Nuevo_Numero_IdeR1()
        If I42IdeR1 = 0 Then FacDTMem.ww00a.Nuevo_Numero(I42IdeR1, "I00IDE2")
    End Sub
    Public Sub Actualiza_Existencia()
        ' A fresh clInv22 is stored in ww22 on each call, and Actualiza_Existencia_22 uses it, so
        ' that method must run only after this one has started. Dt42m must already hold rows with
        ' I05Iex and I05Ixx, which both Lee_Reg42 and Lee_Reg42_Con_22y29 provide.
        ww22 = New clInv22
        HayError = False
        TxtError = ""
        '-------------Actualizar Existencia de la Tabla 22
        For Each dr In Dt42m.Rows
            Call Actualiza_Existencia_22(dr)
        Next
    End Sub
    Public Sub Actualiza_Existencia_22(ByRef pdr As DataRow)
        ' Rows whose I42St1 is 1 are not posted. The others send company, type, code, provider,
        ' agency, quantity, the two I05 values from the transaction join and the literal "D" to
        ' Actualizar_Existencia.
        If pdr("I42St1") = 1 Then Exit Sub
        Call ww22.Actualizar_Existencia(dr("I42Cia"), dr("I42Tip"), dr("I42Cod"), dr("I42Prv"), dr("I42Age"), dr("I42Can"), dr("I05Iex"), dr("I05Ixx"), "D")
    End Sub
    Public Sub Colocar_Costo()
        For Each dr In Dt42m.Rows
            ' Each row is loaded into the fields first, so the costs and the ids in
            ' Modificar_Costo's filter belong to that row; after the loop, the fields hold the
            ' last row.
            Call CargarRegistro(dr)

            ' Rows with I42Can = 0 are skipped and left unchanged in the table.
            If I42Can <> 0 Then
                ' Layer costs at or below zero become 0.01, and a line cost at or below zero takes
                ' the layer cost. For example, I42Can = 4, I42Cos = 0 and I29Cos = 2.5 give I42Cos
                ' = 2.5 and I42Cot = 10; with I42Can = -3 and I42Cos = 2, the total is -6.
                If I29Cos <= 0 Then I29Cos = 0.01
                If I29Cus <= 0 Then I29Cus = 0.01
                If I42Cos <= 0 Then I42Cos = I29Cos
                If I42Cus <= 0 Then I42Cus = I29Cus
                ' With I42Imp and I42ImpD zeroed, I42Imt and I42ImtD always come out as 0 in this
                ' step.
                I42Imp = 0
                I42ImpD = 0
                I42Cot = I42Cos * I42Can
                I42Imt = I42Imp * I42Can
                I42CotD = I42Cus * I42Can
                I42ImtD = I42ImpD * I42Can
                Call Modificar_Costo()
            End If
        Next
    End Sub
End Class
