' Keeps one link between a code in G10sCod and a second code in G10sSoc in table Ges10Soc, with
' the name and group for each side joined from Ges11. The public fields serve as both the current
' record and the query parameters. LeeReg loads the matching rows into Dt10Soc and copies the
' first row into the fields through CargarRegistro. While G10sCod is zero, AgregarAlDt only stages
' rows in Dt10Soc, and GrabarTodoElDt later writes them under NewCode. Callers check Existe,
' HayError and IOerror after each call.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports LanmedexComun

Public Class ClGes10Soc

#Region " Declaraciones "
    Public strTabla      As String
    Public strCampos     As String
    Public strValores    As String
    Public strFiltro     As String
    Public strOrden      As String
    Public Dt10Soc       As DataTable
    Dim dw               As DataRow
    ''' <summary>
    ''' Existe is set by the read and search methods, HayError by the checks in GrabaReg, and
    ''' IOerror by the result of the Conex write or delete.
    ''' </summary>
    Public Existe        As Boolean = False
    Public IOerror       As Boolean = False
    Public HayError      As Boolean = False
    Public TxtError      As String = ""
    Public NewCode       As Integer = 0

    Dim PrgTitulo        As String = "ClGes10Soc: Customers Chain"
    ''' <summary>
    ''' The default company is taken from ClinDTMem.wg01 when the object is created.
    ''' </summary>
    Public G10sCia       As Integer = ClinDTMem.wg01.G01CIA
    Public G10sCod       As Integer = 0
    Public G10sSoc       As Integer = 0
    Public G10sRel       As String = " "
    Public G10sCta       As String = " "
    Public G11NamCus     As String = " "
    Public G11GruCus     As String = " "
    Public G11NamSoc     As String = " "
    Public G11GruSoc     As String = " "
#End Region

    Public Sub New()
        strTabla = "Ges10Soc"
        strCampos = "*"
        strFiltro = ""
        strOrden = ""
    End Sub

    Public Sub LeeReg()
        ' Alias b resolves G10sCod and alias c resolves G10sSoc against Ges11. The left joins keep
        ' link rows that have no Ges11 match, and their name columns come back null.
        strTabla = "Ges10Soc a Left Join Ges11 b on b.G11Cod=a.G10sCod Left Join Ges11 c on c.G11Cod=a.G10sSoc "
        strCampos = "G10sCia, G10sCod, G10sSoc, Rtrim(G10sRel) as G10sRel, Rtrim(G10sCta) as G10sCta, " &
                    "(Rtrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamCus, Rtrim(b.G11Gru) as G11GruCus, " &
                    "(Rtrim(c.G11Nam) + ' ' + Rtrim(c.G11Ape)) as G11NamSoc, Rtrim(c.G11Gru) as G11GruSoc, c.G11Gru "
        ' A filter is built only when strFiltro is empty, so a filter left by an earlier call
        ' (BuscarEnDt included) is reused. For example, G10sCia=1, G10sCod=20 and G10sSoc=0 give "
        ' and G10sCia = 1 and G10sCod = 20", and the first five characters are then cut off.
        If strFiltro.Length < 1 Then
            If G10sCia > 0 Then strFiltro += " and G10sCia = " & G10sCia
            If G10sCod > 0 Then strFiltro += " and G10sCod = " & G10sCod
            If G10sSoc > 0 Then strFiltro += " and G10sSoc = " & G10sSoc
            If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
        End If
        Existe = False
        If strOrden.Length < 1 Then strOrden = "Order by G10sCia, G10sCod, G10sSoc"
        Dt10Soc = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt10Soc.Rows.Count > 0 Then
            Existe = True
            Call CargarRegistro(Dt10Soc.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Returns the links of G10sCod to other codes, plus one row built from Ges11 where the code
    ''' stands on both sides with blank G10sRel and G10sCta. The fields are not loaded from the
    ''' result.
    ''' </summary>
    Public Sub LeePagador()
        strTabla = "Select G10sCia, G10sCod, G10sSoc, Rtrim(G10sRel) As G10sRel, Rtrim(G10sCta) As G10sCta,  
                           (Rtrim(b.G11Nam) + ' ' + Rtrim(b.G11Ape)) as G11NamCus, Rtrim(b.G11Gru) as G11GruCus, 
                           (Rtrim(c.G11Nam) + ' ' + Rtrim(c.G11Ape)) as G11NamSoc, Rtrim(c.G11Gru) as G11GruSoc 
                    From   Ges10Soc a 
                           Left Join Ges11 b on b.G11Cod=a.G10sCod 
                           Left Join Ges11 c on c.G11Cod=a.G10sSoc 
                    where  G10sCod = " & G10sCod & " and G10sCod <> G10sSoc "
        strTabla += "Union 
                    Select " & ClinDTMem.wg01.G01CIA & " As G10sCia, G11Cod As G10sCod, G11Cod As G10sSoc, ' ' as G10sRel,' ' as G10sCta, 
                           (Rtrim(G11Nam) + ' ' + Rtrim(G11Ape)) as G11NamCus, Rtrim(G11Gru) as G11GruCus, 
                           (Rtrim(G11Nam) + ' ' + Rtrim(G11Ape)) as G11NamSoc, Rtrim(G11Gru) as G11GruSoc 
                    From   Ges11 
                    Where  G11Cod = " & G10sCod
        Existe = False
        Dt10Soc = Conex.LeerLibre(strTabla)
        If Dt10Soc.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub

    ''' <summary>
    ''' The five key columns are read without a null check, so the row must hold them. Null name or
    ''' group columns become a single space.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G10sCia = wr("G10sCia")
        G10sCod = wr("G10sCod")
        G10sSoc = wr("G10sSoc")
        G10sRel = wr("G10sRel")
        G10sCta = wr("G10sCta")
        G11NamCus = " "
        G11GruCus = " "
        G11NamSoc = " "
        G11GruSoc = " "

        If Not IsDBNull(wr("G11NamCus")) Then G11NamCus = wr("G11NamCus")
        If Not IsDBNull(wr("G11GruCus")) Then G11GruCus = wr("G11GruCus")
        If Not IsDBNull(wr("G11NamSoc")) Then G11NamSoc = wr("G11NamSoc")
        If Not IsDBNull(wr("G11GruSoc")) Then G11GruSoc = wr("G11GruSoc")

    End Sub

    ''' <summary>
    ''' A write happens only when G10sCod and G10sSoc are both nonzero and differ. Otherwise
    ''' HayError is set and IOerror keeps its previous value.
    ''' </summary>
    Public Sub GrabaReg()
        HayError = False
        If G10sCia = 0 Then G10sCia = ClinDTMem.wg01.G01CIA
        If G10sCod = 0 Then
            HayError = True
        Else
            If G10sSoc = 0 Then
                HayError = True
            Else
                If G10sSoc = G10sCod Then
                    HayError = True
                Else
                    If Not HayError Then
                        strTabla = "Ges10Soc"
                        strCampos = "(G10sCia, G10sCod, G10sSoc, G10sRel, G10sCta)"
                        ' Values are first joined with semicolons so that a decimal comma from the
                        ' current culture can become a period before the semicolons become the
                        ' commas SQL needs. Commas typed in G10sRel or G10sCta are stored as
                        ' typed (quoted text is skipped).
                        strValores = "(" & G10sCia & "; " & G10sCod & "; " & G10sSoc & ";'" & Replace(G10sRel, "'", "''") & "' ;'" & Replace(G10sCta, "'", "''") & "')"
                        strValores = Separadores(strValores)

                        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
                    End If
                End If
            End If
        End If
    End Sub

    Public Sub EliminarReg()
        strTabla = "Ges10Soc"
        ' With G10sSoc at zero, every link of the code in that company is deleted.
        strFiltro = "G10sCia = " & G10sCia & " and G10sCod = " & G10sCod
        If G10sSoc > 0 Then strFiltro += " and G10sSoc = " & G10sSoc
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub AgregarAlDt()
        HayError = False
        ' G10sSoc and strFiltro are cleared so that the re-read returns all links of the code, not
        ' only the one just written.
        If G10sCod > 0 Then
            'Se va directo a la BBDD
            Call GrabaReg()
            G10sSoc = 0
            strFiltro = ""
            Call LeeReg()

        Else
            ' Dt10Soc must already hold the columns from an earlier LeeReg. Staged rows have null
            ' name columns.
            dw = Dt10Soc.NewRow()
            dw("G10sCia") = G10sCia
            dw("G10sCod") = G10sCod
            dw("G10sSoc") = G10sSoc
            dw("G10sRel") = G10sRel
            dw("G10sCta") = G10sCta

            Dt10Soc.Rows.Add(dw)
            Dt10Soc.AcceptChanges()

        End If
    End Sub

    Public Sub GrabarTodoElDt()
        HayError = False
        If Dt10Soc IsNot Nothing Then
            ' This loop reuses the class field dw. Rows with G10sSoc zero are skipped, and
            ' HayError reflects only the last row written.
            For Each dw In Dt10Soc.Rows
                Call CargarRegistro(dw)
                If G10sCod = 0 Then G10sCod = NewCode
                If G10sSoc > 0 Then GrabaReg()
            Next
        End If

        ' The re-read uses the G10sCod of the last row loaded, or the previous value if the table
        ' was empty.
        G10sSoc = 0
        strFiltro = ""
        Call LeeReg()

    End Sub

    Public Sub BuscarEnDt(ByRef pDTable As Object)
        Existe = False
        If Not pDTable Is Nothing Then
            If pDTable.Rows.Count > 0 Then

                ' This overwrites strFiltro, which a later LeeReg will then use instead of
                ' building its own filter.
                strFiltro = "G10sCod = " & G10sCod & " and G10sSoc = " & G10sSoc
                Dim dwR() As DataRow = pDTable.Select(strFiltro)
                If dwR.Length > 0 Then
                    Existe = True
                    Call CargarRegistro(dwR(0))
                End If

            End If
        End If
    End Sub

End Class
