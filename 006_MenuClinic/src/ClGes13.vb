' Keeps one phone row of table Ges13 in public fields and moves it between those fields, the
' database through Conex, and the cached Dt13. A row is identified by code, type letter G13QUE,
' area and number, and among the rows of one code the type 'A' marks the main phone. Before each
' insert, Validar_Insert deletes any earlier copy of the same area and number, rereads the code's
' rows into DtWr and decides whether the new row becomes 'A'. When the new row claims 'A', the old
' main phone is demoted to 'O'. Rows for a parent with code 0 are queued in Dt13 by AgregarAlDt
' and written later by GrabarTodoElDt.
Option Strict Off
Option Explicit On

Imports SaguComun

Public Class ClGes13

    Public strTabla, strCampos, strValores, strFiltro, strOrden, strLibre As String
    Public Dt13, DtWr As DataTable
    Public Dr() As DataRow
    Private dw As DataRow

    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Private PrgTitulo As String

    Public G13Cod As Integer = 0
    Public G13QUE As String = " "
    Public G13Coun As String = " "
    Public G13Area As String = " "
    Public G13Numb As String = " "
    Public G13Extc As String = " "
    Public G13User As String = " "
    Public G13FMod As String = ClinDTMem.wg00.G00Hoy
    Public G13Phone As String = " "

    Sub New()
        PrgTitulo = "clGes13: Phone Number "
        strTabla = "Ges13"
        strCampos = "*"
        strFiltro = ""
    End Sub

    Public Sub LeeReg()
        strTabla = "Ges13 a"
        ' Adds a computed G13Phone from country, area and number, for example "1", "305" and
        ' "5550100" give "1 (305) 5550100"; CargarRegistro requires this column.
        strCampos = "a.*, (rtrim(G13Coun) + ' (' + rtrim(G13Area) + ') ' + rtrim(G13Numb)) as G13Phone"
        strFiltro = "G13Cod = " & G13Cod
        G13QUE = G13QUE.Trim()
        G13Area = G13Area.Trim()
        G13Numb = G13Numb.Trim()

        ' Type, area and number each narrow the filter only when non-blank after trimming, so with
        ' all three blank every phone of the code is read.
        If G13QUE.Length > 0 Then strFiltro &= " and G13Que = '" & EscTxt(G13QUE) & "'"
        If G13Area.Length > 0 Then strFiltro &= " and G13Area = '" & EscTxt(G13Area) & "'"
        If G13Numb.Length > 0 Then strFiltro &= " and G13Numb = '" & EscTxt(G13Numb) & "'"

        strOrden = "Order by G13Cod, G13Que, G13Area, G13Numb"

        Dt13 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        Existe = False
        If Dt13.Rows.Count > 0 Then
            Existe = True
            Call CargarRegistro(Dt13.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Also reads G13Phone, which LeeReg computes and AgregarAlDt fills with a placeholder; DtWr
    ''' rows come from a plain Select * and lack it, and they are never loaded here.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G13Cod = wr.Item("G13COD")
        G13QUE = wr.Item("G13Que")
        G13Coun = wr.Item("G13Coun")
        G13Area = wr.Item("G13Area")
        G13Numb = wr.Item("G13Numb")
        G13Extc = wr.Item("G13Extc")
        G13User = wr.Item("G13User")
        G13FMod = wr.Item("G13FMod")
        G13Phone = wr.Item("G13Phone")
    End Sub


    ''' <summary>
    ''' Validar_Insert must run first: it may change G13QUE and it overwrites strTabla, strValores
    ''' and strFiltro, which are rebuilt below. A second copy of the same area and number is avoided
    ''' by the delete inside it.
    ''' </summary>
    Public Sub GrabaReg()

        Validar_Insert()

        PonAuditoria()
        strTabla = "Ges13"
        strCampos = "(G13COD, G13Que, G13Coun, G13Area, G13Numb, G13Extc, G13User, G13FMod)"
        strValores = "(" & G13Cod & "; '" & EscTxt(G13QUE) & "'; '" & EscTxt(G13Coun) & "'; '" & EscTxt(G13Area) & "'; '" &
                         EscTxt(G13Numb) & "'; '" & EscTxt(G13Extc) & "'; '" & EscTxt(G13User) & "'; '" & EscTxt(G13FMod) & "')"

        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub

    Public Sub ModificarReg()
        PonAuditoria()

        strTabla = "Ges13"
        strValores = "G13Que = '" & EscTxt(G13QUE) & "'; " &
                     "G13Coun = '" & EscTxt(G13Coun) & "'; " &
                     "G13Area = '" & EscTxt(G13Area) & "'; " &
                     "G13Numb = '" & EscTxt(G13Numb) & "'; " &
                     "G13Extc = '" & EscTxt(G13Extc) & "'; " &
                     "G13USER = '" & EscTxt(G13User) & "'; " &
                     "G13FMod = '" & EscTxt(G13FMod) & "'"
        ' The filter repeats the values being set for type, area and number, so in effect only
        ' country, extension and the audit columns change.
        strFiltro = "G13Cod = " & G13Cod & " and G13Que = '" & EscTxt(G13QUE) & "' and G13Area = '" & EscTxt(G13Area) & "' and G13Numb = '" & EscTxt(G13Numb) & "'"
        Call ModificarInterno()
    End Sub

    ''' <summary>
    ''' Turns every 'A' row of the code into 'O' so that a single main phone remains after the
    ''' insert; the audit columns of those rows keep their old values.
    ''' </summary>
    Public Sub Modificar_Quitar_Principal()
        strTabla = "Ges13"
        strValores = "G13Que = '" & "O" & "'"
        strFiltro = "G13Cod = " & G13Cod & " and G13Que = '" & "A" & "'"

        Call ModificarInterno()
    End Sub

    Public Sub ModificarInterno()
        '.-Conversiones adicionales antes de Grabar
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' The type is not part of this filter. With both area and number blank, every phone of the
    ''' code is deleted.
    ''' </summary>
    Public Sub EliminarReg()
        strTabla = "Ges13"
        strFiltro = "G13Cod = " & G13Cod
        G13Area = G13Area.Trim()
        G13Numb = G13Numb.Trim()

        If G13Area.Length > 0 Then strFiltro &= " and G13Area = '" & EscTxt(G13Area) & "'"
        If G13Numb.Length > 0 Then strFiltro &= " and G13Numb = '" & EscTxt(G13Numb) & "'"

        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub PonAuditoria()
        G13User = SegSagu.Wp03a.P03aNombre.Trim()
        If G13User.Length > 20 Then G13User = G13User.Substring(0, 20)
        G13FMod = ClinDTMem.wg00.G00Hoy
    End Sub

    Private Shared Function EscTxt(ByVal pVal As String) As String
        If pVal Is Nothing Then Return ""
        Return pVal.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Matches area and number only, not code or type.
    ''' </summary>
    Public Sub BuscarEnDt()
        Existe = False
        If Dt13 Is Nothing Then Return
        If Dt13.Rows.Count < 1 Then Return

        strFiltro = "G13Area = '" & EscTxt(G13Area) & "' and G13Numb = '" & EscTxt(G13Numb) & "'"
        Dr = Dt13.Select(strFiltro)
        If Dr.Length > 0 Then
            Existe = True
            Call CargarRegistro(Dr(0))
        End If
    End Sub

    ''' <summary>
    ''' Traced: the old copy is deleted and DtWr is reread. No rows left gives 'A', and rows without
    ''' any 'A' also give 'A'. An 'A' with a non-'A' new row keeps the new type, and both 'A'
    ''' demotes the old one. For example, a code whose only phone is 'A' keeps a new 'O' phone as
    ''' 'O'.
    ''' </summary>
    Private Sub Validar_Insert()
        Dim wA As Boolean = False
        Dim wE As String = "G13Que = 'A'"
        Call EliminarReg()
        ' Clearing DtWr forces BuscarEn_DtWr to reread after the delete, so the row just removed
        ' is not counted.
        DtWr = Nothing
        Call BuscarEn_DtWr(wE)
        If DtWr.Rows.Count < 1 Then
            G13QUE = "A"
            Return
        End If

        If Not Existe Then
            G13QUE = "A"
            Return
        End If

        If G13QUE <> "A" Then Return
        wA = True
        Call Modificar_Quitar_Principal()

    End Sub

    ''' <summary>
    ''' Reads every column of every phone of the current code into DtWr, ordered by type, area and
    ''' number.
    ''' </summary>
    Public Sub Llenar_DtWr()
        strLibre = "Select * " &
                   "From Ges13 Where G13Cod = " & G13Cod &
                   " Order by G13Que, G13Area, G13Numb"
        DtWr = Conex.LeerLibre(strLibre)
    End Sub

    ''' <summary>
    ''' Fills DtWr on first use and sets Existe when the filter matches any row. An empty filter
    ''' defaults to the main-phone test and, being ByRef, is written back to the caller's variable.
    ''' </summary>
    Public Sub BuscarEn_DtWr(ByRef pFil As String)
        Existe = False
        If DtWr Is Nothing Then Llenar_DtWr()
        If DtWr.Rows.Count < 1 Then Return

        If pFil.Length < 1 Then pFil = "G13Que = 'A'"
        Dr = DtWr.Select(pFil)
        If Dr.Length > 0 Then Existe = True
    End Sub

    Public Sub AgregarAlDt()
        HayError = False
        PonAuditoria()

        ' After the write, type, area and number are blanked so that LeeReg reloads all phones of
        ' the code.
        If G13Cod > 0 Then
            GrabaReg()
            G13QUE = " "
            G13Area = " "
            G13Numb = " "
            Call LeeReg()
        Else
            ' Code 0: the row is only queued, and Dt13 must already exist. G13Phone gets a
            ' placeholder because the database computes it only on read.
            dw = Dt13.NewRow
            dw("G13Cod") = G13Cod
            dw("G13Que") = G13QUE
            dw("G13Coun") = G13Coun
            dw("G13Area") = G13Area
            dw("G13Numb") = G13Numb
            dw("G13Extc") = G13Extc
            dw("G13Phone") = " "
            dw("G13User") = G13User
            dw("G13FMod") = G13FMod
            Dt13.Rows.Add(dw)
            Dt13.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Each queued row passes through GrabaReg under G11Cod, so the main-phone rules apply row by
    ''' row in table order before all phones of the code are reloaded.
    ''' </summary>
    Public Sub GrabarTodoElDt(ByVal G11Cod As Integer)
        HayError = False
        If Not Dt13 Is Nothing Then
            For Each dw In Dt13.Rows
                Call CargarRegistro(dw)
                G13Cod = G11Cod
                GrabaReg()
            Next
        End If
        G13QUE = " "
        G13Area = " "
        G13Numb = " "
        Call LeeReg()
    End Sub

End Class
