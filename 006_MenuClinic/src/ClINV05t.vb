' Maintains inventory transaction types in INV05t, each linked by document and kind to an
' abbreviation held in INV05u. Reads cache the tables in Dt05t and Dt05u. The Ubicar lookups
' filter those cached tables and load them only while they are still Nothing. GrabaReg and
' ModificarReg first call UbicarConcepto, so I05Abr is recomputed from INV05u rather than taken
' from the caller.
Imports MenuClinic.LanmedexComun
Public Class ClINV05t
    Public strTabla As String, strCampos As String, strValores As String, strFiltro As String, strOrden As String
    Public Dt05t As DataTable = Nothing, Dt05u As DataTable = Nothing, Dt05v As DataTable = Nothing
    Public wFilt As String, wr() As DataRow
    Public Existe As Boolean = False, IOerror As Boolean = False
    Public HayError As Boolean = False, TxtError As String = ""
    '------------------------------------------------------------------------------------------------------
    Dim PrgTitulo As String = "clInv05: Mant. de Transacciones "
    Public I05TRN As Integer = 0, I05NOM As String = " ", I05NIV As Integer = 9, I05TRX As Integer = 0, I05Sig As String = "+", I05Doc As Integer = 0, I05Que As Integer = 0, I05Abr As String = " "
    '-------------------------------------------------------------------------------------------------
    Sub New()
        strTabla = "INV05t"
        strCampos = "*"
    End Sub
    Sub LeeReg()
        strTabla = "INV05t a"
        strCampos = "a.*"
        strFiltro = ""
        ' With I05TRN above zero only that transaction is read, leaving Dt05t with one row.
        ' Otherwise all transactions are read and the first is loaded.
        If I05TRN > 0 Then strFiltro = "I05TRN = " & I05TRN
        strOrden = "Order By I05Trn"
        Existe = False
        Dt05t = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If (Dt05t.Rows.Count > 0) Then Existe = True : CargarRegistro(Dt05t.Rows(0))
    End Sub
    Sub LeeQueAbr()  ' busca que es el dato que quiere
        strTabla = "INV05u "
        strCampos = "*"
        strFiltro = ""
        strOrden = "Order By I05rDoc, I05rQue"
        ' All of INV05u is read once and stays cached, so later changes to that table are not seen
        ' until Dt05u is set back to Nothing.
        Dt05u = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub
    Sub CargarRegistro(ByRef wr As DataRow)
        I05TRN = wr("I05Trn")
        I05NOM = wr("I05NOM")
        I05NIV = wr("I05NIV")
        I05TRX = wr("I05TRX")
        I05Sig = wr("I05Sig")
        I05Doc = wr("I05Doc")
        I05Que = wr("I05Que")
        I05Abr = wr("I05Abr")
    End Sub
    Sub GrabaReg()
        UbicarConcepto()
        strTabla = "INV05t"
        strCampos = "(I05TRN, I05NOM, I05NIV, I05TRX, I05Sig, I05Doc, I05Que, I05Abr)"
        strValores = "(" & I05TRN & "; '" & SqlTexto(I05NOM) & "'; " & I05NIV & "; " & I05TRX & "; '" & SqlTexto(I05Sig) & "'; " & I05Doc & "; " & I05Que & "; '" & SqlTexto(I05Abr) & "')"
        ' Values are first joined with ";"; outside quoted text, commas become periods and ";"
        ' becomes the SQL separator. Example: the name "Compra, local" is saved as typed, and so
        ' is a ";" typed in a text.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Sub ModificarReg()
        UbicarConcepto()
        strTabla = "INV05t"
        strFiltro = "I05TRN = " & I05TRN
        strValores = "I05NOM = '" & SqlTexto(I05NOM) & "'; I05NIV = " & I05NIV & "; I05TRX = " & I05TRX &
                    "; I05Sig = '" & SqlTexto(I05Sig) & "'; I05Doc = " & I05Doc & "; I05Que = " & I05Que & "; " &
                    "I05Abr = '" & SqlTexto(I05Abr) & "'"
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Sub EliminaReg()
        IOerror = False
        strTabla = "INV05t"
        strFiltro = "I05TRN = " & I05TRN
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' I05TRN is cleared before a possible LeeReg so that the read loads every transaction. Returns
    ''' an empty string with HayError False when found, or the message with HayError True. If an
    ''' earlier single-row LeeReg filled Dt05t, other codes are not found.
    ''' </summary>
    Function UbicarEnDt(ByVal p05Trn As Integer) As String
        Existe = False : HayError = True : TxtError = ""
        I05NOM = " " : I05TRN = 0
        If Dt05t Is Nothing Then LeeReg()
        wFilt = "I05TRN = " & p05Trn
        wr = Dt05t.Select(wFilt)
        If (wr.Count > 0) Then Existe = True : HayError = False : CargarRegistro(wr(0))
        If Not Existe Then TxtError = "No Existe el Registro de la Transaccion solicitada"
        Return TxtError
    End Function
    ''' <summary>
    ''' Example: I05Doc 2 and I05Que 1 select the INV05u row with those values and copy its I05rAbr.
    ''' If no such row exists, I05Abr is "**".
    ''' </summary>
    Sub UbicarConcepto()
        If Dt05u Is Nothing Then LeeQueAbr()
        wFilt = "I05rDoc = " & I05Doc & " and I05rQue = " & I05Que
        wr = Dt05u.Select(wFilt)
        I05Abr = "**"
        If wr.Count = 0 Then Exit Sub
        I05Abr = wr(0).Item("I05rAbr")
    End Sub
    Function UbicarGrupoConcepto(ByVal wDoc As Integer) As DataTable
        Dim wTb As DataTable = Nothing
        If Dt05u Is Nothing Then LeeQueAbr()
        wFilt = "I05rDoc = " & wDoc
        wr = Dt05u.Select(wFilt)
        ' CopyToDataTable raises an exception when no row matches, so a document with no rows
        ' gives an exception, not an empty table. The same holds in UbicarGrupoTransacciones.
        wTb = wr.CopyToDataTable
        Return wTb
    End Function
    Function UbicarGrupoTransacciones(ByVal wDoc As Integer) As DataTable
        Dim wTb As DataTable = Nothing
        If Dt05t Is Nothing Then LeeReg()
        wFilt = "I05Doc = " & wDoc
        wr = Dt05t.Select(wFilt)
        wTb = wr.CopyToDataTable
        Return wTb
    End Function
    Private Shared Function SqlTexto(ByVal p As String) As String
        If p Is Nothing Then Return p
        Return p.Replace("'", "''")
    End Function
End Class
