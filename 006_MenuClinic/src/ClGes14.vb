' Keeps e-mail rows of table Ges14, each address split into G14Mail and G14Doma and keyed by code,
' with G14QUE 'A' for the main address and 'P' otherwise. LeeReg reuses any non-empty strFiltro,
' which lets LeePorLista read the e-mails of many codes at once. Callers must therefore clear
' strFiltro before a plain read by code, as AgregarAlDt and GrabarTodoElDt do. Each insert goes
' through Validar_Insert, which deletes an earlier copy of the same address and demotes the
' previous main address to 'P' when the new one takes 'A'.
Option Strict Off
Option Explicit On

Imports SaguComun

Public Class ClGes14

    Public strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public strLibre As String
    Public Dt14, DtWr As DataTable
    Public Dr() As DataRow
    Private dw As DataRow

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Private PrgTitulo As String

    Public G14Cod As Integer = 0
    Public G14QUE As String = "P"
    Public G14Mail As String = ""
    Public G14Doma As String = ""
    Public G14User As String = ""
    Public G14FMod As String = ClinDTMem.wg00.G00Hoy
    Public G14MailDom As String = ""

    Sub New()
        PrgTitulo = "clGes14: Emails "
        strTabla = "Ges14"
        strCampos = ""
        strFiltro = ""
    End Sub

    Public Sub LeeReg()
        strTabla = "Ges14 a"
        ' G14MailDom is the right-trimmed mail part followed directly by the domain part, with no
        ' separator added.
        strCampos = "G14Cod, G14Que, RTrim(G14Mail) as G14Mail, RTrim(G14Doma) as G14Doma, 
                     RTrim(G14User) as G14User, G14FMod, 
                     (RTrim(G14Mail) + RTrim(G14Doma)) as G14MailDom "
        ' A filter left by an earlier call is kept and narrowed further, including one set by
        ' EliminarReg, BuscarEnDt or Modificar_Quitar_Principal; only an empty strFiltro gives the
        ' read by code.
        If strFiltro.Length < 1 Then strFiltro = "G14Cod = " & G14Cod
        G14QUE = G14QUE.Trim()
        G14Mail = G14Mail.Trim()
        G14Doma = G14Doma.Trim()

        ' G14QUE is trimmed but never filtered on, so every type of the code is returned.
        If G14Mail.Length > 0 Then strFiltro &= " and G14Mail = '" & EscTxt(G14Mail) & "'"
        If G14Doma.Length > 0 Then strFiltro &= " and G14Doma = '" & EscTxt(G14Doma) & "'"
        strOrden = "Order by G14Cod, G14Que"

        Existe = False
        Dt14 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt14.Rows.Count > 0 Then
            Existe = True
            Call CargarRegistro(Dt14.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Builds one OR filter from column pNamDato of pDT. Only consecutive repeats are skipped, so
    ''' codes 5, 5, 7 give "(G14Cod = 5 or G14Cod = 7) ", while 5, 7, 5 list 5 twice and match the
    ''' same rows. An empty pDT returns before touching strFiltro. G14Cod ends as the last code
    ''' read.
    ''' </summary>
    Public Sub LeePorLista(ByRef pDT As DataTable, pNamDato As String)
        Dim wCod As Integer = 0
        Existe = False
        If pDT.Rows.Count < 1 Then Return
        strFiltro = "("
        For Each dw In pDT.Rows
            G14Cod = dw(pNamDato)
            If G14Cod = wCod Then Continue For
            wCod = G14Cod
            If strFiltro.Length > 1 Then strFiltro &= " or "
            strFiltro &= "G14Cod = " & G14Cod
        Next
        strFiltro &= ") "
        Call LeeReg()
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G14Cod = wr.Item("G14COD")
        G14QUE = wr.Item("G14Que")
        G14Mail = wr.Item("G14Mail")
        G14Doma = wr.Item("G14Doma")
        G14User = wr.Item("G14User")
        G14FMod = wr.Item("G14FMod")
        G14MailDom = wr.Item("G14MailDom")
    End Sub

    ''' <summary>
    ''' Validar_Insert goes first because it may change G14QUE and overwrites strTabla, strValores
    ''' and strFiltro, which are rebuilt below.
    ''' </summary>
    Public Sub GrabaReg()
        Validar_Insert()
        PonAuditoria()

        strTabla = "Ges14"
        strCampos = "(G14COD, G14Que, G14Mail, G14Doma, G14User, G14FMod)"
        strValores = "(" & G14Cod & "; '" & EscTxt(G14QUE) & "'; '" & EscTxt(G14Mail) & "'; '" & EscTxt(G14Doma) & "'; '" & EscTxt(G14User) & "'; '" & EscTxt(G14FMod) & "')"

        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Turns every 'A' row of the code into 'P'; the audit columns of those rows keep their old
    ''' values.
    ''' </summary>
    Public Sub Modificar_Quitar_Principal()
        strTabla = "Ges14"
        strValores = "G14Que = '" & "P" & "'"
        strFiltro = "G14Cod = " & G14Cod & " and G14Que = '" & "A" & "'"

        Call ModificarInterno()
    End Sub

    Public Sub ModificarInterno()
        '.-Conversiones adicionales antes de Grabar
        IOerror = False
        strValores = Separadores(strValores)

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Mail and domain each narrow the delete only when non-blank; with both blank every e-mail of
    ''' the code is removed.
    ''' </summary>
    Public Sub EliminarReg()
        strTabla = "Ges14"
        strFiltro = "G14Cod = " & G14Cod
        G14Mail = G14Mail.Trim()
        G14Doma = G14Doma.Trim()

        If G14Mail.Length > 0 Then strFiltro &= " and G14Mail = '" & EscTxt(G14Mail) & "'"
        If G14Doma.Length > 0 Then strFiltro &= " and G14Doma = '" & EscTxt(G14Doma) & "'"

        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub PonAuditoria()
        G14User = SegSagu.Wp03a.P03aNombre.Trim()
        If G14User.Length > 20 Then G14User = G14User.Substring(0, 20)
        G14FMod = ClinDTMem.wg00.G00Hoy
    End Sub

    Private Shared Function EscTxt(ByVal pVal As String) As String
        If pVal Is Nothing Then Return ""
        Return pVal.Replace("'", "''")
    End Function

    Public Sub BuscarEnDt()
        Existe = False
        If Dt14 Is Nothing Then Return
        If Dt14.Rows.Count < 1 Then Return

        strFiltro = "G14mail = '" & EscTxt(G14Mail) & "' and G14Doma = '" & EscTxt(G14Doma) & "'"
        Dr = Dt14.Select(strFiltro)
        If Dr.Length > 0 Then
            Existe = True
            Call CargarRegistro(Dr(0))
        End If
    End Sub

    ''' <summary>
    ''' Same decision as for phones: no remaining rows or no 'A' row gives 'A', a non-'A' new row
    ''' keeps its type, and a new 'A' demotes the old main address to 'P'.
    ''' </summary>
    Private Sub Validar_Insert()
        Dim wA As Boolean = False
        Dim wE As String = "G14Que = 'A'"
        Call EliminarReg()
        DtWr = Nothing
        Call BuscarEn_DtWr(wE)
        If DtWr.Rows.Count < 1 Then
            G14QUE = "A"
            Return
        End If

        If Not Existe Then
            G14QUE = "A"
            Return
        End If

        If G14QUE <> "A" Then Return
        wA = True
        Call Modificar_Quitar_Principal()

    End Sub

    ''' <summary>
    ''' Reads every column of every e-mail of the current code into DtWr, ordered by type, mail and
    ''' domain.
    ''' </summary>
    Public Sub Llenar_DtWr()
        strLibre = "Select * " &
                   "From Ges14 Where G14Cod = " & G14Cod &
                   " Order by G14Que, G14Mail, G14Doma"
        DtWr = Conex.LeerLibre(strLibre)
    End Sub

    ''' <summary>
    ''' Fills DtWr on first use and sets Existe on a match; an empty filter defaults to the
    ''' main-address test and is written back through ByRef.
    ''' </summary>
    Public Sub BuscarEn_DtWr(ByRef pFil As String)
        Existe = False
        If DtWr Is Nothing Then Llenar_DtWr()
        If DtWr.Rows.Count < 1 Then Return

        If pFil.Length < 1 Then pFil = "G14Que = 'A'"
        Dr = DtWr.Select(pFil)
        If Dr.Length > 0 Then Existe = True
    End Sub

    Public Sub AgregarAlDt()
        HayError = False
        PonAuditoria()

        If G14Cod > 0 Then
            GrabaReg()
            ' strFiltro must be cleared here because GrabaReg left the delete or demotion filter
            ' in it, and LeeReg would reuse that filter.
            G14QUE = ""
            G14Mail = ""
            G14Doma = ""
            strFiltro = ""
            Call LeeReg()
        Else
            dw = Dt14.NewRow
            dw("G14Cod") = G14Cod
            dw("G14Que") = G14QUE
            dw("G14Mail") = G14Mail
            dw("G14Doma") = G14Doma
            ' Computed the same way as the SQL column, so queued rows look like rows that were
            ' read.
            dw("G14MailDom") = G14Mail & G14Doma
            dw("G14User") = G14User
            dw("G14FMod") = G14FMod

            Dt14.Rows.Add(dw)
            Dt14.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Writes each queued row under G11Cod through GrabaReg, then clears the filter fields so the
    ''' reload returns every e-mail of that code.
    ''' </summary>
    Public Sub GrabarTodoElDt(ByVal G11Cod As Integer)
        HayError = False
        If Not Dt14 Is Nothing Then
            For Each dw In Dt14.Rows
                Call CargarRegistro(dw)
                G14Cod = G11Cod
                GrabaReg()
            Next
        End If
        G14QUE = " "
        G14Mail = ""
        G14Doma = ""
        strFiltro = ""
        Call LeeReg()
    End Sub

End Class
