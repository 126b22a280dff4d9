' Reads, inserts and deletes rows of table Ges03Dpt through the LanmedexComun.Conex helpers, with
' public string fields as the pieces of each statement. LeeReg caches every matching row in Dt03d
' and copies the first into the key fields through CargarRegistro. BuscarEnDt then searches that
' cache in memory, loading it first if needed. strFiltro and strOrden persist between calls, so a
' value left by one call is reused by the next LeeReg unless cleared.
Imports System.Data.SqlClient
Public Class ClGes03Dpt
    '// ---------------------------------------------------- Variables SQL 
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public Dt03d As DataTable = Nothing
    Dim dw As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "ClGes03Dpt: Service Departments"
    '// ------------------------------------------------------ Campos de Ges03dpt 
    Public G03dCia As Integer = LanmedexComun.ClinDTMem.wg01.G01CIA
    Public G03dDpt As String = ""
    Public G03dNam As String = ""

    '// -----------------------------------------------------------------------------------
    Public Sub New()
        strTabla = "Ges03Dpt"
        strCampos = "*"
        strFiltro = ""
        strOrden = ""
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub LeeReg()
        strTabla = "Ges03Dpt"
        strCampos = "G03dCia, RTrim(G03dDpt) as G03dDpt, RTrim(G03dNam) as G03dNam, (G03dDpt + ':' + RTrim(G03dNam)) as G03dDptNam"
        G03dDpt = G03dDpt.Trim.ToUpper
        G03dNam = G03dNam.Trim
        strFiltro = strFiltro.Trim
        ' Only an empty strFiltro is rebuilt. Each condition starts with a five-character " And "
        ' that is cut afterwards, so company 2 and code "x" give "G03dCia = 2 And G03dDpt = 'X'".
        If strFiltro.Length < 1 Then
            If G03dCia > 0 Then
                strFiltro = " And G03dCia = " & G03dCia
            End If
            If G03dDpt.Length > 0 Then
                strFiltro &= " And G03dDpt = '" & Replace(G03dDpt, "'", "''") & "'"
            End If
            If G03dNam.Length > 0 Then
                strFiltro &= " and G03dNam = '" & Replace(G03dNam, "'", "''") & "'"
            End If
            If strFiltro.Length > 5 Then
                strFiltro = strFiltro.Remove(0, 5)
            End If
        End If
        Existe = False
        If strOrden.Length < 1 Then
            strOrden = "Order by G03dCia, G03dDpt, G03dNam"
        End If
        Dt03d = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' With no rows, Existe stays false and the fields keep what the caller set.
        If (Dt03d.Rows.Count > 0) Then
            Existe = True
            CargarRegistro(Dt03d.Rows(0))
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G03dCia = wr("G03dCia")
        G03dDpt = wr("G03dDpt")
        G03dNam = wr("G03dNam")
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub GrabaReg()
        HayError = False
        strTabla = "Ges03Dpt"
        strCampos = "(G03dCia, G03dDpt, G03dNam)"
        strValores = "(" & G03dCia & "; '" & Replace(G03dDpt, "'", "''") & "'; '" & Replace(G03dNam, "'", "''") & "')"
        ' Values are written with ";" between them and turned into "," outside quoted text, so a
        ' ";" typed into the code or name is stored as typed.
        strValores = Separadores(strValores)
        IOerror = LanmedexComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub EliminarReg()
        strTabla = "Ges03Dpt"
        strFiltro = "G03dCia = " & G03dCia & " and G03dDpt = '" & Replace(G03dDpt, "'", "''") & "'"
        IOerror = False
        IOerror = LanmedexComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub BuscarEnDt(ByVal SavNam As String)
        Existe = False
        ' The first search loads through LeeReg, so the cache holds only rows matching the current
        ' company, code and name fields.
        If Dt03d Is Nothing Then
            strFiltro = ""
            LeeReg()
        End If
        If Dt03d.Rows.Count > 0 Then
            SavNam = SavNam.Trim
            ' The argument is matched against the code column. strFiltro is left holding this
            ' expression, which a later LeeReg sends as is unless cleared.
            strFiltro = "G03dDpt = '" & Replace(SavNam, "'", "''") & "'"
            Dim dr() As DataRow = Dt03d.Select(strFiltro)
            If dr.Length > 0 Then
                Existe = True
                CargarRegistro(dr(0))
            End If
        End If
    End Sub
End Class
