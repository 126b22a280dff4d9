''' <summary>
''' Manages rows of Sag03 (S3File, S3Libr, S3Text, S3Date), each tied to a Sag02 library through
''' S3Libr. Lee_Sag03 reads the inner join of both tables, filtered by patterns taken from S2Syst,
''' S3Libr and S3File, into DtS3. Ubicar_En_Dt and ColocaLibreria then search that cached table.
''' GrabaReg and ModificaReg stamp S3Date with the date captured when the object was built.
''' EliminaReg deletes by library, or by library and file, and then removes the Sag04 rows whose
''' S4File matches each deleted file.
''' </summary>
Public Class ClSag03

    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String
    Private StrLibre As String = ""

    Public DtS3 As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private wFilt As String
    Private wRow() As DataRow
    Private wDate As Date = System.DateTime.Now
    ''' <summary>
    ''' The date is fixed once, when the object is built, and formatted as four-digit year, month
    ''' and day. A long-lived instance therefore keeps writing its creation date.
    ''' </summary>
    Private wDatF As String = String.Format("{0:yyyy-MM-dd}", wDate)

    Public S2Libr As String = ""
    Public S2Syst As String = ""
    Public S2Text As String = ""
    Public S3File As String = ""
    Public S3Libr As String = ""
    Public S3Text As String = ""
    Public S3Date As String = ""

    Private tSag02 As String = "Sag02 "
    Private tSag03 As String = "Sag03 "
    Private tSag04 As String = "Sag04 "

    Public Sub New()
        If Lanmedex_SQL.Conex.parCualMotor = 3 Then
            tSag02 = Lanmedex_SQL.Conex.parUtil.Trim + "." + tSag02
            tSag03 = Lanmedex_SQL.Conex.parUtil.Trim + "." + tSag03
            tSag04 = Lanmedex_SQL.Conex.parUtil.Trim + "." + tSag04
        End If
        strTabla = "" : strCampos = "" : strFiltro = "" : strOrden = ""
    End Sub

    Public Sub Lee_Sag03()
        Existe = False
        ' Sag03 is aliased b and Sag02 is aliased a, and the join columns are left unqualified.
        strTabla = tSag03 + "b Inner Join " + tSag02 + "a on S2Libr = S3Libr "
        strCampos = "Trim(S2Syst) as S2Syst, Trim(S3File) as S3File, Trim(S3Libr) as S3Libr, Trim(S3Text) as S3Text, S3Date "
        Arma_Filtro()
        strOrden = " Order By S2Syst, S3Libr, S3File"
        DtS3 = Lanmedex_SQL.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' CargarRegistro does not load S2Syst, so S2Syst keeps the filter value after a read.
        If DtS3.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(DtS3.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Each non-empty criterion adds " And condition", and the first five characters drop the
    ''' leading " And ". For example, S2Syst "AB" alone gives " And S2Syst = 'AB'", which becomes
    ''' "S2Syst = 'AB'". The criteria fields are trimmed, and their "*" removed, in place.
    ''' </summary>
    Private Sub Arma_Filtro()
        strFiltro = ""
        Arma_Filtro_Nombre(strFiltro, S2Syst, "S2Syst")
        Arma_Filtro_Nombre(strFiltro, S3Libr, "S3Libr")
        Arma_Filtro_Nombre(strFiltro, S3File, "S3File")
        If strFiltro.Length > 5 Then
            strFiltro = strFiltro.Remove(0, 5)
        End If
    End Sub

    ''' <summary>
    ''' Rules: empty adds nothing. One character gives a prefix Like, so "*" alone gives Like '*%'.
    ''' A leading "*" gives a suffix match ("*XY" gives Like '%XY'). A trailing "*" gives a prefix
    ''' match ("AB*" gives Like 'AB%'). Anything else gives equality. When "*" is at both ends, only
    ''' the leading one is handled.
    ''' </summary>
    Private Sub Arma_Filtro_Nombre(ByRef pFilt As String, ByRef pDato As String, ByVal pName As String)
        pDato = pDato.Trim
        If pDato.Length < 1 Then : Exit Sub : End If
        If pDato.Length = 1 Then
            pFilt = pFilt & " And " & pName & " Like '" & Comillas(pDato) & "%'"
        Else
            If pDato.Substring(0, 1) = "*" Then
                pDato = pDato.Remove(0, 1)
                pFilt = pFilt & " And " & pName & " Like '%" & Comillas(pDato) & "'"
            Else
                If pDato.Substring(pDato.Length - 1, 1) = "*" Then
                    pDato = pDato.Remove(pDato.Length - 1, 1)
                    pFilt = pFilt & " And " & pName & " Like '" & Comillas(pDato) & "%'"
                Else
                    pFilt = pFilt & " And " & pName & " = '" & Comillas(pDato) & "'"
                End If
            End If
        End If

    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        S3File = wr!S3File : S3Libr = wr!S3Libr
        S3Text = wr!S3Text : S3Date = wr!S3Date
    End Sub

    ' Ejecuta sentencia de grabar
    ' Antes de llamar se carga los CAMPOS:
    ' S3File, S3Libr, S3Text
    Public Sub GrabaReg()
        S3Date = wDatF
        ' Trimming drops the trailing space that the join text in Lee_Sag03 needs.
        strTabla = tSag03.Trim
        strCampos = "(S3File, S3Libr, S3Text, S3Date)"
        strValores = "('" & Comillas(S3File) & "'; '" & Comillas(S3Libr) & "'; '" & Comillas(S3Text) & "'; '" & S3Date & "')"
        ' Outside quoted text, commas become periods first, so after the ";" to "," swap the only
        ' bare commas are separators. A "," or ";" typed in a value is kept as typed.
        strValores = HsUtil.LanmedexConex.Separadores(strValores)
        IOerror = Lanmedex_SQL.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub ModificaReg()
        S3Date = wDatF
        strTabla = tSag03.Trim
        strFiltro = "S3Libr = '" & Comillas(S3Libr) & "' "
        ' When S3File is empty, the filter is the library alone, so every file row of that library
        ' gets the new text and date.
        If S3File.Length > 0 Then
            strFiltro &= "And S3File = '" & Comillas(S3File) & "' "
        End If

        strValores = "S3Text = '" & Comillas(S3Text) & "'; S3Date = '" & S3Date & "'"
        strValores = HsUtil.LanmedexConex.Separadores(strValores)
        IOerror = Lanmedex_SQL.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub


    Public Sub EliminaReg()
        strTabla = tSag03.Trim
        strFiltro = "S3Libr = '" & Comillas(S3Libr) & "' "
        If S3File.Length > 0 Then
            strFiltro &= "And S3File = '" & Comillas(S3File) & "' "
        End If
        Dim wBorra As DataTable = Nothing
        ' With no file given, the file names are read before the delete, because afterwards they
        ' could not be found to clear their Sag04 rows.
        If S3File.Length = 0 Then
            wBorra = Lanmedex_SQL.Conex.LeerDatos(tSag03, "Trim(S3File) as S3File", strFiltro, "")
        End If
        IOerror = Lanmedex_SQL.Conex.DeltDatos(strTabla, strFiltro)
        ' Sag04 cleanup runs only when the Sag03 delete reported no error. The loop stops at the
        ' first failed delete, so the Sag04 rows of later files stay.
        If Not IOerror Then
            ' The DtS3 cache is not refreshed, so Ubicar_En_Dt can still find deleted rows.
            Existe = False
            strTabla = tSag04.Trim
            If wBorra Is Nothing Then
                strFiltro = "S4File = '" & Comillas(S3File) & "'"
                IOerror = Lanmedex_SQL.Conex.DeltDatos(strTabla, strFiltro)
            Else
                For Each wr As DataRow In wBorra.Rows
                    strFiltro = "S4File = '" & Comillas(CStr(wr!S3File)) & "'"
                    IOerror = Lanmedex_SQL.Conex.DeltDatos(strTabla, strFiltro)
                    If IOerror Then Exit For
                Next
            End If
        End If
    End Sub


    ''' <summary>
    ''' On first use the criteria are cleared, so the whole join is cached. The default pLibr " "
    ''' trims to empty, so then only the file name is matched.
    ''' </summary>
    Public Sub Ubicar_En_Dt(ByVal pFile As String, Optional pLibr As String = " ")
        Dim Archiv As String = pFile.Trim
        Dim Librer As String = pLibr.Trim

        If DtS3 Is Nothing Then
            S3File = "" : S3Libr = "" : S2Syst = ""
            Lee_Sag03()
        End If

        ' The not-found message and flags are set in advance and cleared only when a row matches.
        TxtError = "No Existe en SAG03. la TABLA: " + pFile
        HayError = True : Existe = False
        wFilt = "S3FILE = '" & Comillas(Archiv) & "'"
        If Librer.Length > 0 Then : wFilt &= " and S3LIBR = '" & Comillas(Librer) & "'" : End If

        wRow = DtS3.Select(wFilt)
        If wRow.Count > 0 Then
            TxtError = "" : HayError = False : Existe = True
            CargarRegistro(wRow(0))
        End If
    End Sub


    ''' <summary>
    ''' On a match, the name is prefixed with the upper-cased library, so "ABC" under library "lib1"
    ''' becomes "LIB1.ABC". Otherwise pFile is returned unchanged.
    ''' </summary>
    Public Sub ColocaLibreria(ByRef pFile As String)

        Ubicar_En_Dt(pFile)
        If Existe Then
            pFile = S3Libr.Trim.ToUpper + "." + pFile
        End If

    End Sub

    ' Duplica las comillas simples de un valor de texto
    Private Function Comillas(ByVal pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function

End Class
