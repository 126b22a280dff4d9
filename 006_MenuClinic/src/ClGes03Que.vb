' Reads, inserts and deletes rows of table Ges03Que through the LanmedexComun.Conex helpers, with
' public string fields forming each statement. LeeReg caches matching rows in Dt03q and loads the
' first into G03qQue and G03qNam. BuscarEnDt looks up a name in that cache, loading it on first
' use and leaving its own expression in strFiltro.
Imports System.Data.SqlClient
Public Class ClGes03Que
    '// ---------------------------------------------------- Variables SQL 
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public Dt03q As DataTable = Nothing
    Dim dw As DataRow
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "ClGes03Que: Personal Clasification"
    '// ------------------------------------------------------ Campos de Ges03Que 
    Public G03qQue As Integer = 0
    Public G03qNam As String = ""
 
    '// -----------------------------------------------------------------------------------
    Public Sub New()
        strTabla = "Ges03Que"
        strCampos = "*"
        strFiltro = ""
        strOrden = ""
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub LeeReg()
        strTabla = "Ges03Que"
        strCampos = "*"
        ' The filter is built only when strFiltro is empty, and no company condition is added. A
        ' whitespace-only filter is sent unchanged, because the trim happens inside this test.
        If strFiltro.Length < 1 Then
            strFiltro = strFiltro.Trim
            If G03qQue > 0 Then
                strFiltro = " and G03qQue = " & G03qQue
            End If
            If G03qNam.Length > 0 Then
                strFiltro = strFiltro & " and G03qNam = '" & Replace(G03qNam, "'", "''") & "'"
            End If
            ' Cuts the leading five-character " and ", so G03qQue 4 with no name gives "G03qQue =
            ' 4".
            If strFiltro.Length > 5 Then
                strFiltro = strFiltro.Remove(0, 5)
            End If
        End If
        Existe = False
        If strOrden.Length < 1 Then
            strOrden = "Order by G03qQue, G03qNam"
        End If
        Dt03q = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Existe and the fields change only when a row came back.
        If (Dt03q.Rows.Count > 0) Then
            Existe = True
            CargarRegistro(Dt03q.Rows(0))
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G03qQue = wr("G03qQue")
        G03qNam = wr("G03qNam")
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub GrabaReg()
        HayError = False
        strTabla = "Ges03Que"
        strCampos = "(G03qQue, G03qNam)"
        strValores = "(" & G03qQue & "; '" & Replace(G03qNam, "'", "''") & "')"
        strValores = Separadores(strValores)
        IOerror = LanmedexComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub EliminarReg()
        strTabla = "Ges03Que"
        ' Deletes only when number and name both match, so G03qNam must hold the stored name.
        strFiltro = "G03qQue = " & G03qQue & " and G03qNam = '" & Replace(G03qNam, "'", "''") & "'"
        IOerror = False
        IOerror = LanmedexComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub BuscarEnDt(ByVal SavNam As String)
        Existe = False
        ' The lazy load is filtered by whatever G03qQue and G03qNam hold at that moment.
        If Dt03q Is Nothing Then
            strFiltro = ""
            LeeReg()
        End If
        If Dt03q.Rows.Count > 0 Then
            SavNam = SavNam.Trim
            ' Matches the trimmed argument against the name column and loads the first hit.
            strFiltro = "G03qNam = '" & Replace(SavNam, "'", "''") & "'"
            Dim dr() As DataRow = Dt03q.Select(strFiltro)
            If dr.Length > 0 Then
                Existe = True
                CargarRegistro(dr(0))
            End If
        End If
    End Sub
End Class
