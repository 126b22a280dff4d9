' Keeps concept records (code, name, date) from the Con07Cpt table and reads, inserts, updates and
' deletes them through the Conex helpers. Lookups search the in-memory DtTodos cache first and
' query the database only on a miss. The cache is seeded by BuscaLosNuevos with recently dated
' rows, and any row found or newly inserted is appended so later lookups hit it. Queries are built
' as text in shared string fields that each method overwrites, so a call can pick up the filter or
' ordering left by the one before it. Correlated counts over eight related tables drive the usage
' reports and the bulk removal of unused concepts.
Option Strict Off
Option Explicit On

Imports SaguComun.ConDTMem
Imports SaguComun.Conex
Public Class clCon07

    ''' <summary>
    ''' Shared query pieces handed to Conex. CrearDataView and LeeReg_UsoTot use strFiltro and
    ''' strOrden as an earlier call left them, so call order matters.
    ''' </summary>
    Private strTabla, strCampos, strValores, strFiltro, strOrden As String
    Private strLibre As String = ""

    ''' <summary>
    ''' Cache of concepts. Verifica_Datos fills it on first use with rows dated in the last five
    ''' days. LeeReg with no code and a blank name replaces it with every row, and
    ''' AgregaRegistroAlDt appends to it.
    ''' </summary>
    Public DtTodos As DataTable = Nothing
    Public Dt07 As DataTable = Nothing
    Public Dt07w As DataTable = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    ''' <summary>
    ''' When False, LeeReg_UsoTot keeps only concepts whose total use (C07CanTot) is zero.
    ''' </summary>
    Public VerTodas As Boolean = True
    Public TxtError As String = ""

    Private wFilt As String
    Private wRow() As DataRow
    Private wDate As DateTime = Now

    ''' <summary>
    ''' Each name ends in a space so that concatenations such as Con12c &amp; "where" produce valid
    ''' text.
    ''' </summary>
    Dim Con07c As String = "Con07Cpt "
    Dim Con12c As String = "Con12Cpb "
    Dim Con13d As String = "Con13Det "
    Dim Con14c As String = "Con14Cpb "
    Dim Con15d As String = "Con15Det "
    Dim Con16c As String = "Con16Cpb "
    Dim Con17d As String = "Con17Det "
    Dim Con18c As String = "Con18Cpb "
    Dim Con19d As String = "Con19Det "

    ''' <summary>
    ''' Current record. CargarRegistro fills it from a row, and Pon_Auditoria adjusts the name and
    ''' date before writes.
    ''' </summary>
    Public C07Cod As Int32 = 0
    Public C07Nom As String = " "
    Public C07Feh As String = " "
    Public C07CanTot As Int32 = 0

    Public C13Nro As Int32 = 0
    ''' <summary>
    ''' Table and column used by Modificar_Asociados. The rows of Dt07w carry columns with these
    ''' same names.
    ''' </summary>
    Public w07Tabla, w07Campo As String

    ''' <summary>
    ''' When parCualMotor is 3, each table name is prefixed with P01LConD and a dot. The trailing
    ''' space is kept.
    ''' </summary>
    Sub New()
        '------------------
        If parCualMotor = 3 Then
            '------------------
            Con07c = SegSagu.Wp01a.P01LConD.Trim & "." & Con07c
            Con12c = SegSagu.Wp01a.P01LConD.Trim & "." & Con12c
            Con13d = SegSagu.Wp01a.P01LConD.Trim & "." & Con13d
            Con14c = SegSagu.Wp01a.P01LConD.Trim & "." & Con14c
            Con15d = SegSagu.Wp01a.P01LConD.Trim & "." & Con15d
            Con16c = SegSagu.Wp01a.P01LConD.Trim & "." & Con16c
            Con17d = SegSagu.Wp01a.P01LConD.Trim & "." & Con17d
            Con18c = SegSagu.Wp01a.P01LConD.Trim & "." & Con18c
            Con19d = SegSagu.Wp01a.P01LConD.Trim & "." & Con19d
        End If
        '------------------
        strTabla = Con07c
        strCampos = ""
        strFiltro = ""
        strOrden = ""
    End Sub
    ''' <summary>
    ''' Resolves the current concept by code, by exact name, or, when both are empty, loads every
    ''' concept. On a database hit, the row is loaded into the fields and added to the cache.
    ''' </summary>
    Public Sub LeeReg()
        '------------------------
        Existe = False
        '------------------------
        strTabla = Con07c
        '------------------------
        strOrden = "Order by C07Nom"
        '------------------------
        strCampos = "C07Cod, Trim(C07Nom) as C07Nom, C07Feh "
        '------------------------
        If C07Cod > 0 Then      ' Si esta INFORMADO EL CODIGO desde el Comprobante
            '--------------------
            ' 1 - Buscar
            '--------------------
            C07Nom = ""
            ' This call can load DtTodos through Verifica_Datos, so the first lookup may run
            ' BuscaLosNuevos.
            Buscar_EnDt_Codigo(C07Cod)
            If Existe Then Exit Sub
            '--------------------
            'Leer
            '--------------------
            strFiltro = "C07Cod=" & C07Cod
            '------------------------
            LeeReg_Comun(Dt07)
            '--------------------
            ' 3 - Agregarlo al Dt
            '--------------------
            If Existe Then
                '-----------------------
                ' Tenemos que agregar el registro al Dt
                '-----------------------
                AgregaRegistroAlDt()
                Exit Sub
            End If
            '------------------------------------------
        Else
            '--------------------
            'Buscar
            '--------------------
            LargoDeNom(C07Nom)
            '--------------------
            If C07Nom.Length > 0 Then
                ' On a miss, this leaves C07Cod at 0. GrabaReg relies on that zero to allocate a
                ' new number when Asignar_Numero_ATexto inserts.
                Buscar_EnDt_Texto(C07Cod, C07Nom)
                If Existe Then Exit Sub
                strFiltro = "C07NOM = '" & SqlTxt(C07Nom) & "'"
                '------------------------
                LeeReg_Comun(Dt07)
                '--------------------
                ' 3 - Agregarlo al Dt
                '--------------------
                If Existe Then
                    AgregaRegistroAlDt()
                    Exit Sub
                End If
                '------------------------------------------
            Else
                ' With no code and no name, every concept is read in name order, and the cache
                ' becomes a copy holding all rows, not only recent ones.
                strFiltro = ""
                LeeReg_Comun(Dt07)
                DtTodos = Dt07.Copy
            End If
            '------------------------------------------
        End If
    End Sub

    ''' <summary>
    ''' A zero code returns with Existe False and no database read. The name is cleared so that a
    ''' stale name cannot steer LeeReg onto the name path.
    ''' </summary>
    Public Sub Lee_Un_Codigo(ByVal pCod As Integer)
        '------------------------------------
        C07Cod = pCod
        C07Nom = ""
        Existe = False
        If pCod = 0 Then Exit Sub
        '------------------------------------
        LeeReg()
        '------------------------------------
    End Sub

    ''' <summary>
    ''' Replaces pDt with a fresh table and copies its first row into the fields. When no row is
    ''' found, C07Cod is reset to 0.
    ''' </summary>
    Private Sub LeeReg_Comun(ByRef pDt As DataTable)
        '------------------------
        Existe = False
        '------------------------
        strTabla = Con07c
        '------------------------
        strCampos = "C07Cod, Trim(C07Nom) as C07Nom, C07Feh "
        '------------------------
        pDt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        '------------------------
        If pDt.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(pDt.Rows(0))
        Else
            C07Cod = 0
        End If
        '------------------------------------------
    End Sub
    ''' <summary>
    ''' Returns one row per related table that uses pCod, with a label, the table name, the column
    ''' name and the count. Tables with no use yield no row, so Existe False means the code is used
    ''' nowhere. Each row's labels differ, so Union drops nothing.
    ''' </summary>
    Public Sub LeeReg_Uso_Por_Tabla(ByVal pCod As Int32)
        '------------------------
        Existe = False
        '------------------------
        strLibre = "Select C12Cod as w07Cod, 'Comprobantes Definitivos' as w07Desc, '" & Con12c & "' As w07Tabla, 'C12Cod' as w07Campo, Count(*) as w07CanUso " &
                    "From " & Con12c & "where C12Cod = " & pCod &
                    " Group by C12Cod " &
                    "Union " &
                    "Select C13Cod as w07Cod, 'Asientos Definitivos    ' as w07Desc, '" & Con13d & "' As w07Tabla, 'C13Cod' as w07Campo,  Count(*) as w07CanUso " &
                    "From " & Con13d & "where C13Cod = " & pCod &
                    " Group by C13Cod " &
                    "Union " &
                    "Select C14Cod as w07Cod, 'Comprobantes En Proceso ' as w07Desc, '" & Con14c & "' As w07Tabla, 'C14Cod' as w07Campo,  Count(*) as w07CanUso " &
                    "From " & Con14c & "where C14Cod = " & pCod &
                    " Group by C14Cod " &
                    "Union " &
                    "Select C15Cod as w07Cod, 'Asientos En Proceso     ' as w07Desc, '" & Con15d & "' As w07Tabla, 'C15Cod' as w07Campo,  Count(*) as w07CanUso " &
                    "From " & Con15d & "where C15Cod = " & pCod &
                    " Group by C15Cod " &
                    "Union " &
                    "Select C16Cod as w07Cod, 'Comprobantes Automaticos' as w07Desc, '" & Con16c & "' As w07Tabla, 'C16Cod' as w07Campo,  Count(*) as w07CanUso " &
                    "From " & Con16c & "where C16Cod = " & pCod &
                    " Group by C16Cod " &
                    "Union " &
                    "Select C17Cod as w07Cod, 'Asientos Automaticos    ' as w07Desc, '" & Con17d & "' As w07Tabla, 'C17Cod' as w07Campo,  Count(*) as w07CanUso " &
                    "From " & Con17d & "where C17Cod = " & pCod &
                    " Group by C17Cod " &
                    "Union " &
                    "Select C18Cod as w07Cod, 'Comprobantes Fijos      ' as w07Desc, '" & Con18c & "' As w07Tabla,  'C18Cod' as w07Campo, Count(*) as w07CanUso " &
                    "From " & Con18c & "where C18Cod = " & pCod &
                    " Group by C18Cod " &
                    "Union " &
                    "Select C19Cod as w07Cod, 'Asientos Fijos          ' as w07Desc, '" & Con19d & "' As w07Tabla, 'C19Cod' as w07Campo,  Count(*) as w07CanUso " &
                    "From " & Con19d & "where C19Cod = " & pCod &
                    " Group by C19Cod "
        '------------------------
        Dt07w = Conex.LeerLibre(strLibre)
        '------------------------
        If Dt07w.Rows.Count > 0 Then Existe = True
        '------------------------------------------
    End Sub
    ''' <summary>
    ''' The count query is wrapped as a derived table so the computed C07CanTot can be filtered. The
    ''' order by C07Nom, C07Cod, left by the builder, is appended after the wrapping.
    ''' </summary>
    Public Sub LeeReg_UsoTot()
        LeeReg_Con_Veces_Utilizado()
        If VerTodas = False Then strLibre = "Select * From (" & strLibre & ") as C07Cero where C07CanTot = 0 "
        'Vamos a leerlo con las ordenes que tiene seteado
        If strOrden.Length > 0 Then strLibre = strLibre & " " & strOrden
        Dt07 = Conex.LeerLibre(strLibre)
        If Dt07.Rows.Count > 0 Then Existe = True : CargarRegistro(Dt07.Rows(0))
    End Sub
    ''' <summary>
    ''' Deletes every concept in the current filter whose total use is zero. The whole statement
    ''' goes to DeltDatos with an empty filter.
    ''' </summary>
    Public Sub LeeReg_ParaEliminar()
        LeeReg_Con_Veces_Utilizado()
        strLibre = "Select * From (" & strLibre & ") as C07Cero where C07CanTot = 0"
        strLibre = "DELETE From " & strTabla &
            "Where C07Cod IN (Select C07COD From (" & strLibre & ") As ParaEliminar)"
        IOerror = Conex.DeltDatos(strLibre, "")
    End Sub
    ''' <summary>
    ''' Builds the statement text in strLibre without running it. A positive code filters by code.
    ''' Otherwise FiltroNombre turns the name into an exact or Like filter, and a blank name leaves
    ''' no filter, which covers all concepts.
    ''' </summary>
    Public Sub LeeReg_Con_Veces_Utilizado()
        strTabla = Con07c
        strFiltro = ""
        If C07Cod > 0 Then
            strFiltro = "C07Cod=" & C07Cod
        Else
            FiltroNombre(C07Nom, strFiltro)
        End If
        strCampos = "C07Cod, Trim(C07Nom) as C07Nom, C07Feh, " &
                "(Select Count(*) From " & Con12c & "where C12Cod = C07Cod)+" &
                "(Select Count(*) From " & Con13d & "where C13Cod = C07Cod)+" &
                "(Select Count(*) From " & Con14c & "where C14Cod = C07Cod)+" &
                "(Select Count(*) From " & Con15d & "where C15Cod = C07Cod)+" &
                "(Select Count(*) From " & Con16c & "where C16Cod = C07Cod)+" &
                "(Select Count(*) From " & Con17d & "where C17Cod = C07Cod)+" &
                "(Select Count(*) From " & Con18c & "where C18Cod = C07Cod)+" &
                "(Select Count(*) From " & Con19d & "where C19Cod = C07Cod) as C07CanTot "
        strOrden = "Order By C07Nom, C07Cod"
        '-----------------------------------------><------
        strLibre = "Select " & strCampos & "From " & strTabla
        If strFiltro.Length > 0 Then strLibre = strLibre & "Where " & strFiltro
    End Sub
    ''' <summary>
    ''' Reads concepts dated on or after five days before C00Hoy. The comparison is on text, so it
    ''' depends on the yyyy-MM-dd form. C07Feh of the current record is overwritten as a side
    ''' effect.
    ''' </summary>
    Public Sub BuscaLosNuevos(ByRef pDt As DataTable)
        '---------------------------------------
        wDate = ConDTMem.wCon00a.C00Hoy
        wDate = wDate.AddDays(-5)
        C07Feh = Format(wDate, "yyyy-MM-dd")
        '---------------------------------------
        strLibre = "Select C07Cod, Trim(C07Nom) as C07Nom, C07Feh " &
            " From " & Con07c & "Where C07Feh >= '" & C07Feh & "' Order by C07Nom"
        pDt = Conex.LeerLibre(strLibre)
        '---------------------------------------
    End Sub

    ''' <summary>
    ''' Option Strict Off lets the Object column values convert to the field types at run time.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C07Cod = wr.Item("C07Cod")
        C07Nom = wr.Item("C07NOM").Trim
        C07Feh = wr.Item("C07FEH")
    End Sub
    ''' <summary>
    ''' Pon_Auditoria runs first: it cuts the name to 40 characters, turns ";" into "*" and stamps
    ''' today's date. A zero code then gets a fresh number before the insert.
    ''' </summary>
    Public Sub GrabaReg()
        Pon_Auditoria()
        If C07Cod = 0 Then Call NuevoConcepto()
        strTabla = Con07c
        strCampos = "(C07Cod, C07NOM, C07FEH)"
        ' Values are joined with ";" and then, outside quoted text, every "," becomes "." and every
        ' ";" becomes ",". A name typed as "A;B, C" is stored as typed.
        strValores = "(" & C07Cod & "; '" & SqlTxt(C07Nom) & "'; '" & C07Feh & "')"
        strValores = Separadores(strValores)
        '------------------------------------------
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        '------------------------------------------
    End Sub
    ''' <summary>
    ''' Repoints rows of w07Tabla from one code to another. For example, with w07Campo "C13Cod",
    ''' pNroDst 5 and pNroDup 9, it sets C13Cod = 5 where C13Cod = 9.
    ''' </summary>
    Public Sub Modificar_Asociados(ByRef pNroDst As Integer, ByRef pNroDup As Integer)
        strValores = w07Campo & " = " & pNroDst
        strFiltro = w07Campo & " = " & pNroDup
        IOerror = Conex.UpdaDatos(w07Tabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' The ";" between assignments becomes "," in Separadores. Pon_Auditoria has already replaced
    ''' any ";" in the name, so the name cannot split the list.
    ''' </summary>
    Public Sub ModificaReg()
        Pon_Auditoria()
        '------------------------------------------
        strTabla = Con07c
        strFiltro = "C07Cod=" & C07Cod
        strValores = "C07Nom = '" & SqlTxt(C07Nom) & "'; C07FEH = '" & C07Feh & "'"
        strValores = Separadores(strValores)
        '------------------------------------------
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
        '--------------------------------------------------
    End Sub

    ''' <summary>
    ''' Deletes by code alone, with no usage check, unlike LeeReg_ParaEliminar.
    ''' </summary>
    Public Sub EliminaReg()
        '------------------------------------------
        strTabla = Con07c
        strFiltro = "C07Cod=" & C07Cod
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Builds Dt07 from the cache with a DataTable.Select expression, using the strFiltro left by
    ''' an earlier call. The sort applies only when a filter is set. With no match, Clone gives an
    ''' empty table that keeps the columns.
    ''' </summary>
    Public Sub CrearDataView()
        strOrden = "C07Nom Asc"
        If strFiltro.Length < 1 Then
            Dt07 = DtTodos.Copy
        Else
            wRow = DtTodos.Select(strFiltro, strOrden)
            If wRow.Count > 0 Then
                Dt07 = wRow.CopyToDataTable
            Else
                Dt07 = DtTodos.Clone
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the cache only on first use. After LeeReg's load-all path it holds every row instead.
    ''' </summary>
    Private Sub Verifica_Datos()
        If DtTodos Is Nothing Then BuscaLosNuevos(DtTodos)
    End Sub
    ''' <summary>
    ''' Turns a typed name into a filter: a single character means "starts with", *TEXT* (longer
    ''' than 3) means "contains", a leading * means "ends with", a trailing * means "starts with",
    ''' and anything else is an exact match. For example, "*CAJA*" gives C07NOM Like '%CAJA%'. wNom
    ''' is ByRef, so the caller's string comes back uppercased and without the stars.
    ''' </summary>
    Public Sub FiltroNombre(ByRef wNom As String, ByRef wFil As String)
        '--------------------
        wFil = ""
        '--------------------
        LargoDeNom(wNom)
        If wNom.Length < 1 Then Exit Sub
        '--------------------
        If wNom.Length = 1 Then
            wFil = "C07NOM Like '" & SqlTxt(wNom) & "%'"
        Else
            If wNom.Length > 3 Then
                If wNom.Substring(0, 1) = "*" And wNom.Substring(wNom.Length - 1, 1) = "*" Then
                    wNom = wNom.Remove(0, 1)
                    wNom = wNom.Remove(wNom.Length - 1, 1)
                    wFil = "C07NOM Like '%" & SqlTxt(wNom) & "%'"
                    Exit Sub
                End If
            End If
            If wNom.Substring(0, 1) = "*" Then
                wNom = wNom.Remove(0, 1)
                wFil = "C07NOM Like '%" & SqlTxt(wNom) & "'"
            Else
                If wNom.Substring(wNom.Length - 1, 1) = "*" Then
                    wNom = wNom.Remove(wNom.Length - 1, 1)
                    wFil = "C07NOM Like '" & SqlTxt(wNom) & "%'"
                Else
                    wFil = "C07NOM = '" & SqlTxt(wNom) & "'"
                End If
            End If
            '--------------------
        End If
        '--------------------
    End Sub
    ''' <summary>
    ''' Changes the caller's variable in place, because the parameter is ByRef.
    ''' </summary>
    Public Sub LargoDeNom(ByRef wNom As String)
        wNom = wNom.ToUpper.Trim
        If wNom.Length > 40 Then wNom = wNom.Substring(0, 40)
    End Sub

    ''' <summary>
    ''' Searches the cache with the current C07Cod. On a hit, that row is loaded into the fields.
    ''' </summary>
    Private Sub Buscar_EnDt_Codigo(ByVal wCod As Integer)
        Verifica_Datos()
        Existe = False
        If DtTodos.Rows.Count < 1 Then Exit Sub
        '---------------------
        wFilt = "C07Cod = " & C07Cod
        wRow = DtTodos.Select(wFilt)
        If wRow.Count > 0 Then Existe = True : CargarRegistro(wRow(0))
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' pCod is zeroed before the search, so the caller sees 0 on a miss, and the matched code on a
    ''' hit.
    ''' </summary>
    Private Sub Buscar_EnDt_Texto(ByRef pCod As Int32, ByRef pNom As String)
        Verifica_Datos()
        Existe = False
        pCod = 0
        If DtTodos.Rows.Count < 1 Then Exit Sub
        '---------------------
        wFilt = "C07Nom = '" & SqlTxt(pNom) & "'"
        wRow = DtTodos.Select(wFilt)
        If wRow.Count > 0 Then
            Existe = True
            CargarRegistro(wRow(0))
            pCod = C07Cod
        End If
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' Returns the code for a name and creates the concept when it does not exist. A blank name
    ''' sets HayError with a message and leaves pCod at 0. LeeReg runs with code 0, so it takes the
    ''' name path.
    ''' </summary>
    Public Sub Asignar_Numero_ATexto(ByRef pCod As Integer, ByRef pNam As String)
        Verifica_Datos()
        pCod = 0
        HayError = False
        '------------------------------------------
        LargoDeNom(pNam)
        If pNam.Length < 1 Then
            HayError = True
            TxtError = "El Concepto esta en Blanco"
        Else
            C07Cod = 0
            C07Nom = pNam
            LeeReg()
            If Existe Then
                pCod = C07Cod
            Else
                'Vamos a Grabar el registro
                GrabaReg()
                pCod = C07Cod
                '-----------------------
                ' Tenemos que agregar el registro al Dt
                '-----------------------
                AgregaRegistroAlDt()
            End If
        End If
        '------------------------------------------
    End Sub

    ''' <summary>
    ''' AcceptChanges marks the appended row as unchanged, so the cache is never treated as holding
    ''' pending inserts.
    ''' </summary>
    Private Sub AgregaRegistroAlDt()

        Verifica_Datos()

        If DtTodos Is Nothing Then BuscaLosNuevos(DtTodos)
        Dim DRow2 As DataRow = DtTodos.NewRow
        DRow2.Item("C07Cod") = C07Cod
        DRow2.Item("C07Nom") = C07Nom
        DRow2.Item("C07Feh") = C07Feh
        DtTodos.Rows.Add(DRow2)
        DtTodos.AcceptChanges()

    End Sub
    ''' <summary>
    ''' Gets the next value of the "C00Cpt" counter from wCon00a and writes it into C07Cod through
    ''' the ByRef argument.
    ''' </summary>
    Public Sub NuevoConcepto()
        ConDTMem.wCon00a.Nuevo_Numero(C07Cod, "C00Cpt")
    End Sub
    Private Sub Pon_Auditoria()
        If C07Nom.Length > 40 Then C07Nom = C07Nom.Substring(0, 40)
        C07Nom = C07Nom.Replace(";", "*")
        C07Feh = ConDTMem.wCon00a.C00Hoy
    End Sub

    ''' <summary>
    ''' Doubles apostrophes so a name stays inside its quoted literal, for example A'B becomes A''B.
    ''' The same escaping works for DataTable.Select filters.
    ''' </summary>
    Private Function SqlTxt(ByVal pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function

End Class
