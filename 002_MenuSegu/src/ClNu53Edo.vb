' Reads the Nu53Edo table, alone or left-joined with Nu54Pob, through Conex's query helpers.
' Lee_Todo caches the joined rows in Dt53t, and Ubicar_En_Dt filters that cache in memory into
' Dt53w. CargarRegistro copies one row into the public U53/U54 fields.
Imports SaguComun
Public Class ClNu53Edo
    Public Dt53e As DataTable = Nothing
    Public Dt53t As DataTable = Nothing
    Public Dt53w As DataTable = Nothing
    Dim dr As DataRow
    Dim wr() As DataRow
    Public strTabla, strCampos, strValores As String, strFiltro As String, StrOrden As String
    Public Existe As Boolean = False, IOerror As Boolean, SoloSys As Boolean = True
    Public U53Edo As Integer = 0
    Public U53Nam As String = ""
    Public U53Reg As Integer = 0
    Public U54Edo As Integer = 0
    Public U54Pob As integer = 0
    Public U54Nam As string = ""
    Private tNu53Edo As String = "Nu53Edo "
    Private tNu54Pob As String = "Nu54Pob "

    ''' <summary>
    ''' With engine 3, both table names get the parUtil prefix and a dot. The trailing spaces let
    ''' the names be joined directly into SQL text.
    ''' </summary>
    Public Sub New()
        If Conex.HayErrorSalir Then Return
        If Conex.parCualMotor = 3 Then
            tNu53Edo = Conex.parUtil.Trim() & "." & tNu53Edo
            tNu54Pob = Conex.parUtil.Trim() & "." & tNu54Pob
        End If
        strTabla = tNu53Edo
        strCampos = "*"
    End Sub

    Public Sub Lee_Reg()
        Existe = False
        strTabla = tNu53Edo & "a "
        ' The constant U54Pob and U54Nam columns give these rows the same shape as the joined
        ' rows.
        strCampos = "a.*, 0 as U54Pob, ' ' as U54Nam"
        strFiltro = ""
        ' With U53Edo at 0, the filter is empty. All rows are read, and the first one in U53Edo
        ' order is loaded.
        If U53Edo > 0 Then strFiltro = "U53Edo = " & U53Edo
        StrOrden = "Order by U53Edo"
        Dt53e = Conex.LeerDatos(strTabla, strCampos, strFiltro, StrOrden)
        If Dt53e.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt53e.Rows(0))
        End If
    End Sub
    Public Sub Lee_Todo()
        Existe = False
        ' The left join keeps Nu53Edo rows that have no Nu54Pob match. Their U54 columns come back
        ' empty.
        strTabla = "Select U53Edo, Trim(U53Nam) as U53Nam, U54Pob, Trim(U54Nam) as U54Nam " &
            "From " & tNu53Edo &
            "Left Join " & tNu54Pob &
            "On U54Edo = U53Edo " &
            "Order by U53Edo, U54Pob "
        Dt53t = Conex.LeerLibre(strTabla)
        If Dt53t.Rows.Count > 0 Then Existe = True
    End Sub
    Public Sub CargarRegistro(ByRef dr As DataRow)
        U53Edo = dr("U53Edo")
        U53Nam = dr("U53Nam")
        ' Rows from Lee_Todo have no U53Reg column, so the read falls back to 0.
        Try
            U53Reg = dr("U53Reg")
        Catch ex As Exception
            U53Reg = 0
        End Try

        ' Catches both a missing column and the empty values of an unmatched join row, resetting
        ' both fields.
        Try
            U54Pob = dr("U54Pob")
            U54Nam = dr("U54Nam")
        Catch ex As Exception
            U54Pob = 0
            U54Nam = ""
        End Try

    End Sub

    Public Sub GrabaReg()

    End Sub
    Public Sub UpdateReg()

    End Sub
    Public Sub EliminaReg()

    End Sub

    ''' <summary>
    ''' Reads Dt53t from the database only on first use. For example, with pEdo 5, pPob 2 and
    ''' pNamPob "San", the filter becomes "U53Edo = 5 And U54Pob = 2 And U54Nam Like '%San%'".
    ''' Quotes in names are doubled so the filter text stays valid.
    ''' </summary>
    Public Sub Ubicar_En_Dt(pEdo As Integer, pPob As Integer, Optional pNamEdo As String = "", Optional pNamPob As String = "")
        Existe = False
        If Dt53t Is Nothing Then Lee_Todo()
        If pEdo > 0 Then
            strFiltro = "U53Edo = " & pEdo
            If pPob > 0 Then strFiltro &= " And U54Pob = " & pPob
        Else
            strFiltro = "U53Edo > " & pEdo
        End If
        If pNamEdo.Length > 0 Then strFiltro &= " And U53Nam Like '%" & pNamEdo.Replace("'", "''") & "%'"
        If pNamPob.Length > 0 Then strFiltro &= " And U54Nam Like '%" & pNamPob.Replace("'", "''") & "%'"
        wr = Dt53t.Select(strFiltro, "U53Edo, U54Pob")

        Dt53w = New DataTable

        If wr.Count > 0 Then
            Dt53w = wr.CopyToDataTable()
            Existe = True
        Else
            ' When nothing matches, Dt53w keeps Dt53t's columns but has no rows, so callers can
            ' still bind to it.
            Dt53w = Dt53t.Clone()
        End If

    End Sub
End Class
