' Reads, inserts, updates and deletes rows of Ges18Th2, keyed by G181Ct1, G181Ct2 and G182Ct3. The
' caller fills the public key and text fields before calling a method, as ClGes18Th1 does when it
' delegates records whose G182Ct3 is positive. GrabaReg and Modificar stamp the user and date
' through PonAuditoria before building their SQL, and store the outcome in IOerror.
Imports System.Data.SqlClient
Imports SaguComun

Public Class ClGes18Th2
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String = ""
    Public Dtw As DataTable = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean
    Public TxtError As String

    Public G181Ct1 As Integer = 0
    Public G181Ct2 As Integer = 0
    Public G182Ct3 As Integer = 0
    Public G182Tex As String = ""
    Public G182Usr As String = " "
    Public G182Mod As String = " "
    '------------------------------------------------------
    Private tGes18Th2 As String = "Ges18Th2 "

    ''' <summary>
    ''' strTabla starts out pointing at the table, though each method sets it again before use.
    ''' </summary>
    Public Sub New()
        strTabla = tGes18Th2
        strCampos = ""
        strValores = ""
        strFiltro = ""
    End Sub

    ''' <summary>
    ''' Filters on both parent keys and adds G182Ct3 only when it is positive. With G182Ct3 = 0, Dtw
    ''' receives every child row of that parent.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
        strTabla = tGes18Th2 & "b "
        strCampos = "b.G181Ct1, b.G181Ct2, G182Ct3, Trim(G182Tex) as G182Tex"
        strCampos &= ", Trim(G182Usr) as G182Usr, G182Mod "
        strFiltro = "b.G181Ct1 = " & G181Ct1 & " and b.G181Ct2 = " & G181Ct2
        If G182Ct3 > 0 Then
            strFiltro &= " and G182Ct3 = " & G182Ct3
        End If
        strOrden = "Order By b.G181Ct1, b.G181Ct2 "
        Dtw = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G181Ct1 = wr("G181CT1")
        G181Ct2 = wr("G181CT2")
        G182Ct3 = wr("G182CT3")
        G182Tex = wr("G182Tex").trim
        G182Usr = wr("G182Usr").trim
        G182Mod = wr("G182Mod")
    End Sub

    Public Sub GrabaReg()
        PonAuditoria()
        strTabla = tGes18Th2
        strCampos = "(G181Ct1, G181Ct2, G182Ct3, G182Tex, G182Usr, G182Mod)"
        ' Single quotes in the text fields are doubled so the values stay inside their SQL
        ' literals.
        strValores = "(" & G181Ct1 & ", " & G181Ct2 & ", " & G182Ct3 & ", '" & G182Tex.Replace("'", "''") & "', '" & G182Usr.Replace("'", "''") & "', '" & G182Mod & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub Modificar()
        PonAuditoria()
        strTabla = tGes18Th2
        strValores = "G182Tex = '" & G182Tex.Replace("'", "''") & "', G182Usr = '" & G182Usr.Replace("'", "''") & "', G182Mod = '" & G182Mod & "'"
        ' The update targets one row through all three keys.
        strFiltro = "G181Ct1=" & G181Ct1 & " and G181Ct2=" & G181Ct2 & " and G182Ct3=" & G182Ct3
        IOerror = ModificarComun()
    End Sub

    Public Function ModificarComun() As Boolean
        Return Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function

    ''' <summary>
    ''' Each key level that is zero drops out of the filter. With G181Ct2 = 0 the delete removes
    ''' every row under G181Ct1, and with only G182Ct3 = 0 it removes every row under that pair.
    ''' </summary>
    Public Sub EliminaReg()
        strTabla = tGes18Th2
        strFiltro = "G181Ct1 = " & G181Ct1
        If G181Ct2 > 0 Then
            strFiltro &= " and G181Ct2 = " & G181Ct2
        End If
        If G182Ct3 > 0 Then
            strFiltro &= " and G182Ct3 = " & G182Ct3
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' The user name is capped at 20 characters, and the date comes from the shared ClinDTMem
    ''' value.
    ''' </summary>
    Private Sub PonAuditoria()
        G182Usr = SegSagu.Wp03a.P03aNombre
        If G182Usr.Length > 20 Then G182Usr = G182Usr.Substring(0, 20)
        G182Mod = ClinDTMem.wg00.G00Hoy
    End Sub
End Class
