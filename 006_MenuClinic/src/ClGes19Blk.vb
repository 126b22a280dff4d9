' Keeps one Ges19Blk block row in public fields and builds the SQL text that reads, inserts,
' updates and deletes such rows through Conex. Lee_Blk reads a filtered list into Dt19Blk, joining
' each block to any Ges19App row of the same attendant and date whose times overlap it, and loads
' the first row into the fields through CargarRegistro. BuscarEnDt later picks other rows from
' that cached table without a new read. The write methods take both values and key (company,
' attendant, date, start time) from the fields, so these must be set or loaded first. The str*
' fields are shared scratch text that each method overwrites, and IOerror holds the result of the
' last Conex call.
Option Strict Off
Option Explicit On
Imports System.Data
Imports System.Data.SqlClient
Public Class ClGes19Blk
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Public strLibre As String = ""

    '-------------------------------------------------------------------------------------
    '---- Tablas
    Public Dt19Blk As DataTable = Nothing
    ''' <summary>
    ''' Holds the rows found by the last Select in BuscarEnDt or Ubicar_Clash.
    ''' </summary>
    Public Dr() As DataRow

    '----------------------------------------------------------------------------------
    '----  Variables Comunes
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    '----------------------------------------------------------------------------------
    '----  Variables Propias
    Public wCualApp As Integer = 99
    ''' <summary>
    ''' Date bounds for Lee_Blk, used only when at least 10 characters long; shorter text leaves
    ''' that side of the range open.
    ''' </summary>
    Public wFehDes As String = ""
    Public wFehHas As String = ""

    Dim PrgTitulo As String = "ClGes19Blk: Time Out"

    '--------------------------------------
    '---- Forma Anterior
    Public G19Ide As Integer = 0
    Public G19Cia As Integer = 0
    Public G19Att As Integer = 0
    Public G19Date As String = ""
    Public G19Tim1 As String = "00:00"
    Public G19Min1 As Integer = 0
    Public G19Tim1E As String = "00:00"
    Public G19StepG As Integer = 21
    Public G19Tex0G As String = " "
    Public G19Tex1 As String = "Cause: "
    Public G19Tipo As String = "Unavailable"
    Public G19Lugar As String = " "
    Public G19CanAtt As Integer = 0
    Public G19CanCus As Integer = 0

    Public G11NamAtt As String = " "
    ''' <summary>
    ''' Id of an overlapping Ges19App row as read by Lee_Blk, or 0 when there is none.
    ''' </summary>
    Public G19Clash As Integer = 0

    ''' <summary>
    ''' Starts the fields on the current company and today's date from ClinDTMem.
    ''' </summary>
    Public Sub New()

        '-------------------------
        '---- Default Cia/Branch
        G19Cia = ClinDTMem.wg01.G01CIA
        G19Date = ClinDTMem.wg00.G00Hoy

    End Sub

    Private Function SqlTxt(ByVal pTexto As String) As String
        Return Replace(pTexto, "'", "''")
    End Function

    Public Sub Lee_Blk()
        ' A block joins any appointment that starts before it ends and ends after it starts. For
        ' example, block 09:00 to 10:00 and appointment 09:30 to 09:45 match, since 09:30 < 10:00
        ' and 09:45 > 09:00. A block with several overlapping appointments comes back once per
        ' appointment.
        strTabla = "Ges19Blk a 
                    Left Join Ges19App b on b.G19Att = a.G19Att and b.G19Date = a.G19Date and 
                                                ((b.G19Tim1 <= a.G19Tim1  and b.G19Tim1E > a.G19Tim1)  or
							                     (b.G19Tim1 <  a.G19Tim1E and b.G19Tim1E > a.G19Tim1))
                    Left Join Ges11 d On d.G11Cod = a.G19Att "
        strCampos = "a.G19Ide, a.G19Cia, a.G19Att, a.G19Date, a.G19Tim1, a.G19Min1, a.G19Tim1E, a.G19StepG,
                     RTrim(a.G19Tex0G) As G19Tex0G, 
                     RTrim(a.G19Tex1) As G19Tex1, 
                     RTrim(a.G19Tipo) As G19Tipo, 
                     RTrim(a.G19Lugar) As G19Lugar, 
                     a.G19CanAtt, a.G19CanCus,
                     (RTrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamAtt, b.G19Ide as G19Clash "
        ' The filter is always built here from the fields, so one left by BuscarEnDt, an update
        ' or a delete (unqualified, so ambiguous in this join) is not used.
        strFiltro = "a.G19Cia = " & G19Cia
        If G19Att > 0 Then strFiltro += " and a.G19Att = " & G19Att
        If wFehDes.Length >= 10 _
            Then strFiltro += " and a.G19Date >= '" & SqlTxt(wFehDes) & "'"
        If wFehHas.Length >= 10 _
            Then strFiltro += " and a.G19Date <= '" & SqlTxt(wFehHas) & "'"
        If wCualApp < 99 Then strFiltro += " and a.G19StepG = " & wCualApp
        Existe = False
        ' An order set earlier is kept.
        If strOrden.Length < 1 Then strOrden = "Order by a.G19Cia, a.G19Date, a.G19Tim1, G19Ide "
        Dt19Blk = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt19Blk.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt19Blk.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Copies one row into the fields, with implicit conversions because Option Strict is off; a
    ''' DBNull in any of the first fourteen columns makes the conversion throw.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)

        G19Ide = wr("G19Ide")
        G19Cia = wr("G19Cia")
        G19Att = wr("G19Att")
        G19Date = wr("G19Date")
        G19Tim1 = wr("G19Tim1")
        G19Min1 = wr("G19Min1")
        G19Tim1E = wr("G19Tim1E")
        G19StepG = wr("G19StepG")
        G19Tex0G = wr("G19Tex0G")
        G19Tex1 = wr("G19Tex1")
        G19Tipo = wr("G19Tipo")
        G19Lugar = wr("G19Lugar")
        G19CanAtt = wr("G19CanAtt")
        G19CanCus = wr("G19CanCus")

        ' The attendant name is null when the join finds no Ges11 row, and the column is absent in
        ' a table read without the join; both end as a single space, and a null is also replaced
        ' in the row itself.
        Try
            If IsDBNull(wr("G11NamAtt")) Then wr("G11NamAtt") = " "
            G11NamAtt = wr("G11NamAtt")
        Catch ex As Exception
            G11NamAtt = " "
        End Try

        ' Without an overlapping appointment the left join gives DBNull, whose conversion throws,
        ' so the clash id falls back to 0, as it does when the column is missing.
        Try
            G19Clash = wr("G19Clash")
        Catch ex As Exception
            G19Clash = 0
        End Try

    End Sub

    Public Sub GrabaRegBlk()

        HayError = False
        If G19Cia = 0 Then G19Cia = ClinDTMem.wg01.G01CIA
        ' Every insert sends 0 as the id, whatever value was loaded before.
        If G19Ide <> 0 Then G19Ide = 0
        ClinDTMem.wg03s.Buscar_Step_Texto(G19StepG, G19Tex0G)
        If HayError Then Exit Sub

        strTabla = "Ges19Blk"
        strCampos = "(G19Ide, G19Cia, G19Att, G19Date, G19Tim1, G19Min1, G19Tim1E, G19StepG, G19Tex0G, G19Tex1, G19Tipo, G19Lugar, G19CanCus, G19CanAtt)"
        ' The values follow the column list order, which puts G19CanCus before G19CanAtt.
        strValores = "(" & G19Ide & "; " & G19Cia & "; " & G19Att & "; '" & SqlTxt(G19Date) & "'; '" & SqlTxt(G19Tim1) & "'; '" & G19Min1 & "'; '" & SqlTxt(G19Tim1E) & "'; " & G19StepG & "; '" & SqlTxt(G19Tex0G) & "'; '" & SqlTxt(G19Tex1) & "'; '" & SqlTxt(G19Tipo) & "'; '" & SqlTxt(G19Lugar) & "'; " & G19CanCus & "; " & G19CanAtt & ")"
        ' The list is built with semicolons and then turned into commas outside quoted text, so
        ' a semicolon typed in a text field is kept.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    Public Sub ModificarRegBlk()

        ClinDTMem.wg03s.Buscar_Step_Texto(G19StepG, G19Tex0G)
        strTabla = "Ges19Blk"
        ' The key fields are in both the SET list and the filter, both built from the same fields,
        ' so changing G19Att, G19Date or G19Tim1 before the call makes the update look for a row
        ' at the new key, not the old one.
        strValores = "G19Cia = " & G19Cia _
                & "; G19Att = " & G19Att _
                & "; G19Date = '" & SqlTxt(G19Date) _
                & "'; G19Tim1 = '" & SqlTxt(G19Tim1) _
                & "'; G19Min1 = " & G19Min1 _
                & "; G19Tim1E = '" & SqlTxt(G19Tim1E) _
                & "'; G19StepG = " & G19StepG _
                & "; G19Tex0G = '" & SqlTxt(G19Tex0G) _
                & "'; G19Tex1 = '" & SqlTxt(G19Tex1) _
                & "'; G19Tipo = '" & SqlTxt(G19Tipo) _
                & "'; G19Lugar = '" & SqlTxt(G19Lugar) _
                & "'; G19CanAtt = " & G19CanAtt _
                & "; G19CanCus = " & G19CanCus
        strFiltro = "G19Cia = " & G19Cia _
                & " and G19Att = " & G19Att _
                & " and G19Date = '" & SqlTxt(G19Date) _
                & "' and G19Tim1 = '" & SqlTxt(G19Tim1) & "' "
        ModificarInterno()

    End Sub

    ''' <summary>
    ''' Flips the block between two steps: a step above 21 becomes 21, any other becomes 22 (21
    ''' gives 22, 22 gives 21), then only the step and its text are written.
    ''' </summary>
    Public Sub ModificarStatus()


        If G19StepG > 21 Then
            G19StepG = 21
        Else
            G19StepG = 22
        End If

        ClinDTMem.wg03s.Buscar_Step_Texto(G19StepG, G19Tex0G)
        strTabla = "Ges19Blk"
        strValores = "G19StepG = " & G19StepG _
                & "; G19Tex0G = '" & SqlTxt(G19Tex0G) & "'"
        strFiltro = "G19Cia = " & G19Cia _
                & " and G19Att = " & G19Att _
                & " and G19Date = '" & SqlTxt(G19Date) _
                & "' and G19Tim1 = '" & SqlTxt(G19Tim1) & "' "
        ModificarInterno()

    End Sub

    ''' <summary>
    ''' Shared by both update methods, which must set strTabla, strValores and strFiltro first;
    ''' IOerror takes the result of UpdaDatos.
    ''' </summary>
    Public Sub ModificarInterno()

        IOerror = False
        ' Outside quoted text, commas become periods and the semicolon separators become
        ' commas; quoted text is kept as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub

    Public Sub EliminarRegBlk()
        strTabla = "Ges19Blk"
        strFiltro = "G19Cia = " & G19Cia _
                & " and G19Att = " & G19Att _
                & " and G19Date = '" & SqlTxt(G19Date) _
                & "' and G19Tim1 = '" & SqlTxt(G19Tim1) & "' "
        EliminarComun()

    End Sub

    ''' <summary>
    ''' Deletes the company's blocks dated before today; with G19Att at 0 the attendant test is left
    ''' out, so every attendant of the company is cleared.
    ''' </summary>
    Public Sub EliminarObsoletos()

        strTabla = "Ges19Blk"

        strFiltro = "G19Cia = " & G19Cia
        If G19Att > 0 Then strFiltro += " And G19Att = " & G19Att
        strFiltro += " And G19Date < '" & SqlTxt(ClinDTMem.wg00.G00Hoy) & "' "

        EliminarComun()

    End Sub

    ''' <summary>
    ''' The attendant test is always added, so with G19Att at 0 only rows stored with attendant 0
    ''' are deleted.
    ''' </summary>
    Public Sub EliminarAllBlk()

        strTabla = "Ges19Blk"
        strFiltro = "G19Cia = " & G19Cia _
                & " and G19Att = " & G19Att

        ' --- Kill them all
        EliminarComun()

    End Sub


    Public Sub EliminarComun()

        ' A filter shorter than 6 characters, such as one left empty, skips the delete instead of
        ' sending it with almost no condition.
        If strFiltro.Length < 6 Then Exit Sub
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)

    End Sub

    ''' <summary>
    ''' Searches the table already read by Lee_Blk; the Select uses bare column names, which match
    ''' the names the read returns.
    ''' </summary>
    Public Sub BuscarEnDt(ByVal p19Att As Integer, ByVal p19Date As String, ByVal p19Time As String)

        Existe = False
        If Dt19Blk Is Nothing Then Exit Sub
        If Dt19Blk.Rows.Count < 1 Then Exit Sub
        ' This overwrites strFiltro; the next Lee_Blk builds its own.
        strFiltro = "G19Att = " & p19Att & " and G19Date = '" & SqlTxt(p19Date) & "' and G19Tim1 = '" & SqlTxt(p19Time) & "' "
        Dr = Dt19Blk.Select(strFiltro)
        If Dr.Length > 0 Then
            Existe = True
            CargarRegistro(Dr(0))
        End If

    End Sub

    ''' <summary>
    ''' Among rows with G19Ide 0, those holding a clash id above 0 get that id in G19Tipo and
    ''' "Clash" in G19Lugar; rows with a null clash are skipped.
    ''' </summary>
    Public Sub Ubicar_Clash(ByRef pDt As DataTable)

        If pDt Is Nothing Then Exit Sub
        If pDt.Rows.Count < 1 Then Exit Sub

        Dim wFiltro As String = "G19Ide = 0"
        Dr = pDt.Select(wFiltro)
        If Dr.Length > 0 Then
            For k As Integer = 0 To Dr.Length - 1
                If IsDBNull(Dr(k)("G19Clash")) Then Continue For
                If Dr(k)("G19Clash") > 0 Then
                    Dr(k)("G19Tipo") = Dr(k)("G19Clash")
                    Dr(k)("G19Lugar") = "Clash"
                End If
            Next
            ' Accepting the changes marks the edited rows as unchanged, so an adapter update on
            ' this table afterwards does not send them as modifications.
            pDt.AcceptChanges()
        End If

    End Sub

End Class
