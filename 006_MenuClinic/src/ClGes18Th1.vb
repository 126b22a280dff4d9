' Keeps in-memory copies of rows from two related tables, Ges18Th1 and Ges18Th2, and writes edits
' back to them. Ges18Th1 rows are keyed by G181Ct1 and G181Ct2, and Ges18Th2 rows add G182Ct3.
' Reads go through Conex into three cached tables: Dt1 holds rows with G181Ct2 = 0, Dt2 holds all
' Ges18Th1 rows, and Dt3 holds both tables merged. Lookups and filters copy a matching row into
' the public G18x fields or build DVi. Saves, updates and deletes then use those fields, handing
' the work to ClGes18Th2 whenever G182Ct3 is above zero.
Imports System.Data.SqlClient
Imports SaguComun

Public Class ClGes18Th1
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String = ""
    Public Dt1 As DataTable = Nothing
    Public Dt2 As DataTable = Nothing
    Public Dt3 As DataTable = Nothing
    Public DVi As DataTable = Nothing
    Public CtaAC As AutoCompleteStringCollection = Nothing
    ''' <summary>
    ''' Holds the latest Select result, shared by CrearDataView and Crea_Cta_AutoCompletar.
    ''' </summary>
    Dim dr() As DataRow
    Public wg18T2 As ClGes18Th2 = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean
    Public TxtError As String

    Public G181Ct1 As Integer = 0
    Public G181Ct2 As Integer = 0
    Public G181Tex As String = ""
    Public G181Usr As String = " "
    Public G181Mod As String = " "
    '------------------------------------------------------
    Public G182Ct3 As Integer = 0
    Public G182Tex As String = ""
    '------------------------------------------------------
    Private tGes18Hi3 As String = "Ges18Hi3 "
    Private tGes18Th1 As String = "Ges18Th1 "
    Private tGes18Th2 As String = "Ges18Th2 "

    Public Dt1Ct1 As Integer = 0
    Public H18CanReg As Integer = 0

    Public Sub New()
        strTabla = ""
        strCampos = ""
        strValores = ""
        strFiltro = ""
    End Sub

    ''' <summary>
    ''' Loads into Dt1 only the rows whose G181Ct2 is zero. Dt1Ct1 receives the first row's G181Ct1,
    ''' which is the smallest because of the ordering, or 0 when nothing comes back.
    ''' </summary>
    Public Sub LeeRegxCt1()
        Existe = False
        strTabla = tGes18Th1 & "a "
        strCampos = "a.G181Ct1, a.G181Ct2, Trim(G181Tex) as G181Tex, Trim(G181Usr) as G181Usr, G181Mod "
        strFiltro = "a.G181Ct2 = 0"
        strOrden = "Order By a.G181Ct1, a.G181Ct2 "
        Dt1 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        Dt1Ct1 = 0
        If Dt1.Rows.Count > 0 Then
            Dt1Ct1 = Dt1.Rows(0)("G181Ct1")
        End If
    End Sub

    Public Sub LeeRegxCt2()
        Existe = False
        strTabla = tGes18Th1 & "a "
        strCampos = "a.G181Ct1, a.G181Ct2, Trim(G181Tex) as G181Tex, Trim(G181Usr) as G181Usr, G181Mod "
        strFiltro = ""
        strOrden = "Order By a.G181Ct1, a.G181Ct2 "
        Dt2 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub

    ''' <summary>
    ''' Both halves of the UNION use the same filter, because both tables carry G181Ct1 and G181Ct2.
    ''' Columns line up by position and take the first query's names. Ges18Th1 rows get a blank
    ''' G182Ct3 and G182Tex, and Ges18Th2 rows get a blank G181Tex, with their user and date under
    ''' the G181 names. The pCt3 argument does not enter the query.
    ''' </summary>
    Public Sub LeeRegTodo(ByRef pDt As DataTable, pCt1 As Integer, pCt2 As Integer, pCt3 As Integer)
        Existe = False
        strFiltro = ""
        If pCt1 > 0 Then
            strFiltro = "G181Ct1 = " & pCt1
            If pCt2 > 0 Then strFiltro &= " and G181Ct2 = " & pCt2
        End If
        ' With no usable pCt1, the filter still returns every row with a positive G181Ct1.
        If strFiltro.Length < 1 Then strFiltro = "G181Ct1 > 0 "
        strLibre = "Select G181Ct1, G181Ct2, ' ' as G182Ct3, Trim(G181Tex) as G181Tex"
        strLibre &= ", ' ' as G182Tex, Trim(G181Usr) as G181Usr, G181Mod"
        strLibre &= " From " & tGes18Th1 & "a Where " & strFiltro
        strLibre &= " UNION "
        strLibre &= "Select G181Ct1, G181Ct2, G182Ct3, ' ' as G181Tex, Trim(G182Tex) as G182Tex"
        strLibre &= ", Trim(G182Usr) as G181Usr, G182Mod  as G181Mod"
        strLibre &= " From " & tGes18Th2 & "b Where " & strFiltro
        strLibre &= " Order by G181Ct1, G181Ct2, G182Ct3"
        pDt = Conex.LeerLibre(strLibre)
    End Sub

    ''' <summary>
    ''' Searches Dt3, so Dt3 must already be loaded. Text shorter than four characters matches at
    ''' the start, so "MO" becomes Like 'MO%'. Longer text matches anywhere, so "MOTOR" becomes Like
    ''' '%MOTOR%'. Ges18Th2 rows have a blank G181Tex, so only Ges18Th1 rows can match non-empty
    ''' text. Empty text copies all of Dt3.
    ''' </summary>
    Public Sub CrearDataView_PorTxt(ByRef pTex As String)
        G181Tex = pTex.Trim
        If G181Tex.Length < 1 Then
            DVi = Dt3.Copy
        Else
            If G181Tex.Length < 4 Then
                strFiltro = "G181Tex Like '" & G181Tex.Replace("'", "''") & "%'"
            Else
                strFiltro = "G181Tex Like '%" & G181Tex.Replace("'", "''") & "%'"
            End If
            CrearDataView()
        End If
    End Sub

    ''' <summary>
    ''' Each key level narrows the filter only if the level above it was given. For example, (5, 0,
    ''' 7) filters on G181Ct1 = 5 alone, and pCt1 = 0 copies all of Dt3.
    ''' </summary>
    Public Sub CrearDataView_PorNro(pCt1 As Integer, pCt2 As Integer, pCt3 As Integer)
        If pCt1 = 0 Then
            DVi = Dt3.Copy
        Else
            strFiltro = "G181Ct1 = " & pCt1
            If pCt2 > 0 Then
                strFiltro &= " and G181Ct2 = " & pCt2
                If pCt3 > 0 Then
                    strFiltro &= " and G182Ct3 = " & pCt3
                End If
            End If
            CrearDataView()
        End If
    End Sub

    ''' <summary>
    ''' CopyToDataTable throws on an empty row array, so an empty result falls back to Clone. DVi
    ''' then still has Dt3's columns but no rows.
    ''' </summary>
    Private Sub CrearDataView()
        dr = Dt3.Select(strFiltro)
        If dr.Count > 0 Then
            DVi = dr.CopyToDataTable
        Else
            DVi = Dt3.Clone
        End If
    End Sub

    ''' <summary>
    ''' When the G182 columns are missing, the fallback sets G182Ct3 to 0. GrabaReg, Modificar and
    ''' EliminaReg then act on Ges18Th1.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G181Ct1 = wr("G181CT1")
        G181Ct2 = wr("G181CT2")
        G181Tex = wr("G181Tex").trim
        G181Usr = wr("G181Usr").trim
        G181Mod = wr("G181Mod")
        '--------------------------------------------
        Try
            'Cuando se leen los registros de la tabla 1,
            'no existen estos valores
            G182Ct3 = wr("G182CT3")
            G182Tex = wr("G182Tex").trim
        Catch ex As Exception
            G182Ct3 = 0
            G182Tex = " "
        End Try
    End Sub

    ''' <summary>
    ''' A positive G182Ct3 marks a Ges18Th2 record, so the insert goes there instead. Audit fields
    ''' are set before the values are built, and single quotes in text are doubled for the SQL
    ''' literal.
    ''' </summary>
    Public Sub GrabaReg()
        If G182Ct3 > 0 Then
            GrabaReg2()
            Exit Sub
        End If
        PonAuditoria()
        strTabla = tGes18Th1
        strCampos = "(G181Ct1, G181Ct2, G181Tex, G181Usr, G181Mod)"
        strValores = "(" & G181Ct1 & ", " & G181Ct2
        strValores &= ", '" & G181Tex.Replace("'", "''") & "', '" & G181Usr.Replace("'", "''") & "', '" & G181Mod & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Private Sub GrabaReg2()
        wg18T2 = New ClGes18Th2
        wg18T2.G181Ct1 = G181Ct1
        wg18T2.G181Ct2 = G181Ct2
        wg18T2.G182Ct3 = G182Ct3
        wg18T2.G182Tex = G182Tex.Trim
        wg18T2.GrabaReg()
    End Sub

    Public Sub Modificar()
        If G182Ct3 > 0 Then
            Modificar2()
            Exit Sub
        End If
        PonAuditoria()
        strTabla = tGes18Th1
        strValores = "G181Tex = '" & G181Tex.Replace("'", "''") & "', G181Usr = '" & G181Usr.Replace("'", "''") & "', G181Mod = '" & G181Mod & "'"
        strFiltro = "G181Ct1=" & G181Ct1 & " and G181Ct2=" & G181Ct2
        IOerror = ModificarComun()
    End Sub

    Private Sub Modificar2()
        wg18T2 = New ClGes18Th2
        wg18T2.G181Ct1 = G181Ct1
        wg18T2.G181Ct2 = G181Ct2
        wg18T2.G182Ct3 = G182Ct3
        wg18T2.G182Tex = G182Tex.Trim
        wg18T2.Modificar()
    End Sub

    Public Function ModificarComun() As Boolean
        Return Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function

    ''' <summary>
    ''' Matching Ges18Th2 rows are removed first. With G182Ct3 = 0 that means every child row under
    ''' G181Ct1, and under G181Ct2 when it is positive. The Ges18Th1 row is deleted afterwards. With
    ''' G182Ct3 &gt; 0 only that one child row goes.
    ''' </summary>
    Public Sub EliminaReg()
        EliminaReg2()
        If G182Ct3 > 0 Then Exit Sub
        strTabla = tGes18Th1
        strFiltro = "G181Ct1 = " & G181Ct1
        If G181Ct2 > 0 Then
            strFiltro &= " and G181Ct2 = " & G181Ct2
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Private Sub EliminaReg2()
        wg18T2 = New ClGes18Th2
        wg18T2.G181Ct1 = G181Ct1
        wg18T2.G181Ct2 = G181Ct2
        wg18T2.G182Ct3 = G182Ct3
        wg18T2.EliminaReg()
    End Sub

    ''' <summary>
    ''' Loads any cache not yet read, then chooses the cache by the deepest non-zero key: Dt1 when
    ''' pCt2 = 0, Dt2 when pCt3 = 0, and Dt3 otherwise. With pCt1 = 0 it returns with Existe False
    ''' and the fields unchanged.
    ''' </summary>
    Public Sub Ubicar_EnDt(pCt1 As Integer, pCt2 As Integer, pCt3 As Integer)
        If Dt1 Is Nothing Then LeeRegxCt1()
        If Dt2 Is Nothing Then LeeRegxCt2()
        If Dt3 Is Nothing Then LeeRegTodo(Dt3, 0, 0, 0)
        Existe = False
        If pCt1 = 0 Then Exit Sub
        strFiltro = "G181Ct1 = " & pCt1
        If pCt2 = 0 Then
            Ubicar_Reg_En_Dt(Dt1)
        Else
            strFiltro &= " and G181Ct2 = " & pCt2
            If pCt3 = 0 Then
                Ubicar_Reg_En_Dt(Dt2)
            Else
                strFiltro &= " and G182Ct3 = " & pCt3
                Ubicar_Reg_En_Dt(Dt3)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Text fields are cleared first, so a miss leaves no stale text. A hit loads only the first
    ''' matching row.
    ''' </summary>
    Private Sub Ubicar_Reg_En_Dt(ByRef pDt As DataTable)
        G181Tex = ""
        G182Tex = ""
        Existe = False
        Dim filas() As DataRow = pDt.Select(strFiltro)
        If filas.Count > 0 Then
            Existe = True
            CargarRegistro(filas(0))
        End If
    End Sub

    ''' <summary>
    ''' The subquery counts every Ges18Hi3 row under the filter. The grouped outer query returns one
    ''' row for each key combination, each carrying that same total, so reading the first row is
    ''' enough. H18CanReg stays 0 when nothing matches.
    ''' </summary>
    Public Sub ContarGes18Hi3()
        strFiltro = "G18H3Ct1 = " & G181Ct1
        If G181Ct2 > 0 Then
            strFiltro &= " and G18H3Ct2 = " & G181Ct2
            If G182Ct3 > 0 Then
                strFiltro &= " and G18H3Ct3 = " & G182Ct3
            End If
        End If
        strLibre = "Select G18H3Ct1, G18H3Ct2, G18H3Ct3, (Select Count(*)"
        strLibre &= " From " & tGes18Hi3 & "where " & strFiltro & ") as H18CanReg"
        strLibre &= " From " & tGes18Hi3 & "Where " & strFiltro
        strLibre &= " Group By G18H3Ct1, G18H3Ct2, G18H3Ct3 "
        Existe = False
        H18CanReg = 0
        Dim wDa As DataTable = Conex.LeerLibre(strLibre)
        If wDa.Rows.Count > 0 Then
            H18CanReg = wDa(0)("H18CanReg")
        End If
    End Sub

    ''' <summary>
    ''' Needs Dt1 to be loaded first, for example through Ubicar_EnDt.
    ''' </summary>
    Public Sub Crea_Cta_AutoCompletar()
        CtaAC = New AutoCompleteStringCollection()
        Dim strFil1 As String = "G181Ct2 = 0"
        dr = Dt1.Select(strFil1)
        Dim wj As Integer
        For wj = 0 To dr.Count - 1
            ' Each item reads "G181Ct1: text", e.g. "97: MOTOR".
            CtaAC.Add(dr(wj)("G181Ct1") & ": " & dr(wj)("G181Tex").trim)
        Next
    End Sub

    ''' <summary>
    ''' Stamps user and date before each write. The name is cut to 20 characters, so a 25-character
    ''' name keeps its first 20.
    ''' </summary>
    Private Sub PonAuditoria()
        G181Usr = SegSagu.Wp03a.P03aNombre
        If G181Usr.Length > 20 Then G181Usr = G181Usr.Substring(0, 20)
        G181Mod = ClinDTMem.wg00.G00Hoy
    End Sub

End Class
