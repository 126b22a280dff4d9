' Reads, inserts, updates and deletes Sag04 rows through Lanmedex_SQL.Conex, holding the current
' row in public fields. Lee_Sag04 builds a filter from S2Syst, S3Libr and S4File, joins Sag04 to
' Sag03 and Sag02, keeps every match in DtS4 and loads the first into the fields. GrabaReg,
' ModificarReg and EliminaReg work from those same fields and put Conex's result in IOerror.
Imports System.Data

Public Class ClSag04
    ''' <summary>
    ''' Shared SQL pieces that each method fills again before its Conex call.
    ''' </summary>
    Dim strTabla, strCampos, strValores, strFiltro, strOrden As String
    Dim StrLibre As String = ""
    Public DtS4 As DataTable = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public S4File As String = ""
    Public S4Dato As String = ""
    Public S4Sort As Integer = 0
    Public S4Tipo As String = ""
    Public S4Larg As Integer = 0
    Public S4PDec As String = ""
    Public S4Text As String = ""
    Public S4Titu As String = ""
    Public S2Syst As String = ""
    Public S3Libr As String = ""

    ''' <summary>
    ''' The trailing space lets an alias follow directly, as in "Sag04 c".
    ''' </summary>
    Dim tSag02 As String = "Sag02 "
    Dim tSag03 As String = "Sag03 "
    Dim tSag04 As String = "Sag04 "

    Sub New()
        ' When parCualMotor is 3, each table name gets parUtil and a dot in front, so "Sag04 "
        ' becomes "<parUtil>.Sag04 ".
        If Lanmedex_SQL.Conex.parCualMotor = 3 Then
            tSag02 = Lanmedex_SQL.Conex.parUtil.Trim & "." & tSag02
            tSag03 = Lanmedex_SQL.Conex.parUtil.Trim & "." & tSag03
            tSag04 = Lanmedex_SQL.Conex.parUtil.Trim & "." & tSag04
        End If

        strTabla = ""
        strFiltro = ""
    End Sub

    Public Sub Lee_Sag04()
        ' Reset first so a search with no rows leaves Existe False, while DtS4 holds the empty
        ' table.
        Existe = False

        '---- Sag04 + Sag03
        strTabla = tSag04 & "c " & "Left Join " & tSag03 & "b on S3File = S4File " &
                               "Left Join " & tSag02 & "a on S2Libr = S3Libr "

        strCampos = "Trim(S2Syst) as S2Syst, Trim(S3Libr) as S3Libr, c.* "

        Call Arma_Filtro()

        strOrden = " Order By S2Syst, S3Libr, S4File, S4Sort "
        DtS4 = Lanmedex_SQL.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If DtS4.Rows.Count > 0 Then
            Existe = True

            ' Only the first row in S2Syst, S3Libr, S4File, S4Sort order is loaded; the others
            ' stay in DtS4.
            CargarRegistro(DtS4.Rows(0))

        End If

    End Sub

    '*************************** Filtros ***************************
    Private Sub Arma_Filtro()
        strFiltro = ""

        '---- Parametros Recuperados ----
        Arma_Filtro_Nombre(strFiltro, S2Syst, "S2Syst")
        Arma_Filtro_Nombre(strFiltro, S3Libr, "S3Libr")
        Arma_Filtro_Nombre(strFiltro, S4File, "S4File")

        ' Every clause starts with " And " (five characters), so the leading one is cut: " And
        ' S2Syst = 'AB' And S4File Like 'X%'" becomes "S2Syst = 'AB' And S4File Like 'X%'". With
        ' no criteria the filter stays empty.
        If strFiltro.Length > 5 Then
            strFiltro = strFiltro.Remove(0, 5)
        End If
    End Sub

    ''' <summary>
    ''' pDato is ByRef, so the trimmed value, minus any edge asterisk, is written back into the
    ''' public field; an empty value adds nothing. "A" gives Like 'A%', "*AB" gives Like '%AB',
    ''' "AB*" gives Like 'AB%', "AB" gives = 'AB'.
    ''' </summary>
    Private Sub Arma_Filtro_Nombre(ByRef pFilt As String, ByRef pDato As String, ByVal pName As String)
        '-- N/A si dato vacio
        pDato = pDato.Trim
        If pDato.Length < 1 Then Exit Sub

        '-- Busqueda entre caracteres  
        If pDato.Length = 1 Then
            pFilt = pFilt & " And " & pName & " Like '" & Txt_Sql(pDato) & "%'"
        Else
            If pDato.Substring(0, 1) = "*" Then
                pDato = pDato.Remove(0, 1)
                pFilt = pFilt & " And " & pName & " Like '%" & Txt_Sql(pDato) & "'"
            Else
                If pDato.Substring(pDato.Length - 1, 1) = "*" Then
                    pDato = pDato.Remove(pDato.Length - 1, 1)
                    pFilt = pFilt & " And " & pName & " Like '" & Txt_Sql(pDato) & "%'"
                Else
                    pFilt = pFilt & " And " & pName & " = '" & Txt_Sql(pDato) & "'"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' S4File to S4Titu must be present and not null, since DBNull cannot be assigned to a String
    ''' or number. S2Syst and S3Libr fall back to a single space when the column is missing or null
    ''' from the left joins.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        S4File = wr("S4File")     ' --- existe en wr
        S4Dato = wr("S4Dato")
        S4Sort = wr("S4Sort")
        S4Tipo = wr("S4Tipo")
        S4Larg = wr("S4Larg")
        S4PDec = wr("S4PDec")
        S4Text = wr("S4Text")
        S4Titu = wr("S4Titu")
        Try
            S2Syst = wr("S2Syst")
        Catch ex As Exception
            S2Syst = " "
        End Try
        Try
            S3Libr = wr("S3Libr")
        Catch ex As Exception
            S3Libr = " "
        End Try

    End Sub


    '*************************** Graba Registro ***************************
    Public Sub GrabaReg()
        Call Pon_Auditoria()
        strTabla = tSag04
        strCampos = "(S4File, S4Dato, S4Sort, S4Tipo, S4Larg, S4PDec, S4Text, S4Titu)"
        ' S4Sort and S4Larg go in unquoted; the texts are quoted with their quotes doubled.
        strValores = "('" & Txt_Sql(S4File) & "'; '" &
                             Txt_Sql(S4Dato) & "'; " &
                             S4Sort & " ; '" &
                             Txt_Sql(S4Tipo) & "'; " &
                             S4Larg & " ; '" &
                             Txt_Sql(S4PDec) & "'; '" &
                             Txt_Sql(S4Text) & "'; '" & Txt_Sql(S4Titu) & "')"

        ' Outside the texts, commas become periods, then ";" becomes the real separator. "a, b" or
        ' "a; b" typed in a text is stored as typed.
        strValores = HsUtil.LanmedexConex.Separadores(strValores)

        IOerror = Lanmedex_SQL.Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub


    '*************************** Actualiza Registro ***************************
    Public Sub ModificarReg()
        Call Pon_Auditoria()
        strTabla = tSag04

        ' S4File and S4Dato pick the row; only S4PDec, S4Text and S4Titu change, so S4Sort, S4Tipo
        ' and S4Larg keep their stored values.
        strFiltro = "S4File= '" & Txt_Sql(S4File) & "' and S4Dato = '" & Txt_Sql(S4Dato) & "' "

        strValores = "S4PDec = '" & Txt_Sql(S4PDec) & "'; " &
                     "S4Text = '" & Txt_Sql(S4Text) & "'; " &
                     "S4Titu = '" & Txt_Sql(S4Titu) & "' "

        strValores = HsUtil.LanmedexConex.Separadores(strValores)

        IOerror = Lanmedex_SQL.Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub


    '*************************** Elimina Registro ***************************
    Public Sub EliminaReg()

        IOerror = False
        strTabla = tSag04
        ' Same key as ModificarReg.
        strFiltro = "S4File= '" & Txt_Sql(S4File) & "' and S4Dato = '" & Txt_Sql(S4Dato) & "' "
        IOerror = Lanmedex_SQL.Conex.DeltDatos(strTabla, strFiltro)

    End Sub

    '---- Duplica comillas simples en textos para SQL
    Private Function Txt_Sql(ByVal pTxt As String) As String
        ' Example: it's becomes it''s, which SQL reads back as it's.
        Return Replace(pTxt, "'", "''")
    End Function

    '*************************** Auditoria ***************************
    Private Sub Pon_Auditoria()

    End Sub


End Class
