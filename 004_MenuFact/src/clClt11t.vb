' Keeps one record of six text lines keyed by an integer id in memory, and reads, inserts and
' deletes it through Conex. The public str* fields are shared working text that each method
' rebuilds before its call to Conex. LeeReg fills the fields from the first matching row through
' CargarRegistro. Crea_Clt11t replaces a record: it deletes the id, cleans the six texts with
' AnalizaT, then inserts them with GrabaReg.
Imports SaguFact

Public Class clClt11t
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public StrLibre As String
    Public Dt11t As DataTable = Nothing

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClClt11t - Documento de CxC "

    Public C11Ider As Integer = 0
    Public C11Tx1 As String = " "
    Public C11Tx2 As String = " "
    Public C11Tx3 As String = " "
    Public C11Tx4 As String = " "
    Public C11Tx5 As String = " "
    Public C11Tx6 As String = " "

    Private tClt11t As String = "Clt11t "
    Public Sub New()
        ' When parCualMotor is 3, the table name gets a trimmed qualifier and a dot in front, so a
        ' qualifier "X" gives "X.Clt11t ".
        If parCualMotor = 3 Then tClt11t = SegSagu.wp01a.P01LInvD.Trim & "." & tClt11t

        strFiltro = ""
        strOrden = ""

    End Sub

    Public Sub LeeReg()
        Existe = False
        ' The table gets the alias "a", giving "Clt11t a ".
        strTabla = tClt11t & "a "

        strCampos = "C11Ider, RTrim(C11Tx1) as C11Tx1, RTrim(C11Tx2) as C11Tx2, 
                              RTrim(C11Tx3) as C11Tx3, RTrim(C11Tx4) as C11Tx4, 
                              RTrim(C11Tx5) as C11Tx5, RTrim(C11Tx6) as C11Tx6 "

        strFiltro = ""
        ' With an id of zero or less there is no filter, so every row is read in id order and only
        ' the first one is loaded.
        If C11Ider > 0 Then strFiltro = " And C11Ider = " & C11Ider
        strOrden = "Order by C11Ider"

        Dt11t = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Existe is set only when a row comes back; otherwise the C11 fields keep their earlier
        ' values.
        If Dt11t.Rows.Count > 0 Then
            Existe = True

            CargarRegistro(Dt11t.Rows(0))

        End If

    End Sub

    ''' <summary>
    ''' C11IDER is read without a Try, so a failure there raises an error. A failing text column,
    ''' such as a null value, becomes a single space.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)

        C11Ider = wr.Item("C11IDER")

        Try
            C11Tx1 = wr.Item("C11Tx1")
        Catch ex As Exception
            C11Tx1 = " "
        End Try

        Try
            C11Tx2 = wr.Item("C11Tx2")
        Catch ex As Exception
            C11Tx2 = " "
        End Try

        Try
            C11Tx3 = wr.Item("C11Tx3")
        Catch ex As Exception
            C11Tx3 = " "
        End Try

        Try
            C11Tx4 = wr.Item("C11Tx4")
        Catch ex As Exception
            C11Tx4 = " "
        End Try

        Try
            C11Tx5 = wr.Item("C11Tx5")
        Catch ex As Exception
            C11Tx5 = " "
        End Try

        Try
            C11Tx6 = wr.Item("C11Tx6")
        Catch ex As Exception
            C11Tx6 = " "
        End Try

    End Sub

    Private Sub GrabaReg()

        strTabla = tClt11t
        strCampos = "(C11IDER, C11Tx1, C11Tx2, C11Tx3, C11Tx4, C11Tx5, C11Tx6)"

        ' Single quotes are doubled so each text fits inside a SQL literal: it's becomes 'it''s'.
        strValores = "(" & C11Ider & ", " _
           & "'" & Replace(C11Tx1, "'", "''") & "', " _
           & "'" & Replace(C11Tx2, "'", "''") & "', " _
           & "'" & Replace(C11Tx3, "'", "''") & "', " _
           & "'" & Replace(C11Tx4, "'", "''") & "', " _
           & "'" & Replace(C11Tx5, "'", "''") & "', " _
           & "'" & Replace(C11Tx6, "'", "''") & "')"

        IOerror = Conex.WritDatos(Me.strTabla, strCampos, strValores)

    End Sub

    ''' <summary>
    ''' Deletes rows whose C11IdeR equals pIde, and IOerror receives what DeltDatos returns.
    ''' </summary>
    Public Sub EliminaReg(pIde As Integer)
        C11Ider = pIde
        IOerror = False

        strTabla = tClt11t
        strFiltro = "C11IdeR = " & C11Ider

        IOerror = Conex.DeltDatos(strTabla, strFiltro)

    End Sub


    Public Sub Crea_Clt11t(pIde As Integer,
                           ByRef pTxt1 As String,
                           ByRef pTxt2 As String,
                           ByRef pTxt3 As String,
                           ByRef pTxt4 As String,
                           ByRef pTxt5 As String,
                           ByRef pTxt6 As String)

        C11Ider = pIde
        C11Tx1 = pTxt1.Trim
        C11Tx2 = pTxt2.Trim
        C11Tx3 = pTxt3.Trim
        C11Tx4 = pTxt4.Trim
        C11Tx5 = pTxt5.Trim
        C11Tx6 = pTxt6.Trim

        ' The old row is deleted first, so the insert below replaces it. Ids below 1 stop after
        ' this delete.
        EliminaReg(C11Ider)
        If C11Ider < 1 Then Return

        AnalizaT(C11Tx1)
        AnalizaT(C11Tx2)
        AnalizaT(C11Tx3)
        AnalizaT(C11Tx4)
        AnalizaT(C11Tx5)
        AnalizaT(C11Tx6)

        ' AnalizaT turns empty texts into " ", so when all six are blank no row is inserted and
        ' the id is left with no row.
        If C11Tx1 = " " And
           C11Tx2 = " " And
           C11Tx3 = " " And
           C11Tx4 = " " And
           C11Tx5 = " " And
           C11Tx6 = " " Then Return

        GrabaReg()

    End Sub

    ''' <summary>
    ''' Trims the text and turns an empty result into a single space. Otherwise it replaces
    ''' semicolons with commas, so "a;b" becomes "a,b".
    ''' </summary>
    Private Sub AnalizaT(ByRef pTxt As String)

        pTxt = pTxt.Trim

        If pTxt.Length < 1 Then
            pTxt = " "
        Else
            pTxt = Replace(pTxt, ";", ",")
        End If

    End Sub


End Class
