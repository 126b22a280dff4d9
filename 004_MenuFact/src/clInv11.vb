' Reads, inserts, updates and deletes rows of the line table and reads their sub-lines, copying
' the current row into the public I11 and I12 fields. Each read method fills Dt11 or Dt11y12
' through Conex.LeerLibre, sets Existe and loads the first row with CargarRegistro. The lookup
' methods then search those cached tables in memory with DataTable.Select, so a read has to run
' before them. Write methods build SQL fragments in the private str fields from the public fields
' and report the result in IOerror.
Imports SaguFact

Public Class clInv11

    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String
    Private strLibre As String

    ''' <summary>
    ''' Dt11 is filled by Lee_Reg11 or Lee_Reg11_Can and searched by Ubica_Linea_EnDt. Dt11y12 holds
    ''' lines and sub-lines together for UbicarEnDt.
    ''' </summary>
    Public Dt11 As DataTable = Nothing
    Public Dt11y12 As DataTable = Nothing
    Public Con20P As Boolean = False
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Public PrgTitulo As String = " ClInv11 - Lineas y Sub-Lineas "

    Public I11Lin As Integer = 0
    Public I11Nam As String = " "
    Public I11Cmt As Integer = 0

    Public I12Sub As Integer = 0
    Public I12Nam As String = " "

    ''' <summary>
    ''' Each table name ends in a space so it can be joined straight to an alias or keyword, e.g.
    ''' "Inv11Lin " &amp; "a " gives "Inv11Lin a ".
    ''' </summary>
    Private tI11Lin As String = "Inv11Lin "
    Private tI12Sli As String = "Inv12Sli "
    Private tI20Prd As String = "Inv20Prd "
    Sub New()                                   ' Constructor de la clase
        ' When parCualMotor is "3", P01LInvD and a dot are put in front of each table name, so
        ' every query built from these fields is qualified the same way.
        If Conex.parCualMotor = "3" Then
            tI11Lin = SegSagu.Wp01a.P01LInvD & "." & tI11Lin
            tI12Sli = SegSagu.Wp01a.P01LInvD & "." & tI12Sli
            tI20Prd = SegSagu.Wp01a.P01LInvD & "." & tI20Prd
        End If
        strTabla = ""
        strCampos = ""
        strFiltro = ""
    End Sub
    Sub Lee_Reg11()
        Existe = False
        strFiltro = ""
        If I11Lin > 0 Then strFiltro = "Where I11Lin = " & I11Lin & " "
        ' The row has no I12Nam column, so the Try in CargarRegistro falls back to I12Sub 0 and a
        ' blank sub-line name.
        strLibre = "Select a.*, 0 as I12Sub, ' ' as C12Nam From " & tI11Lin & "a " & strFiltro & "Order by I11Lin " '-- Ok
        Dt11 = Conex.LeerLibre(strLibre)
        If Dt11.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt11.Rows(0))
        End If
    End Sub
    Sub Lee_Reg11_Can()
        Existe = False
        ' The two CTEs count sub-lines and products per line, and the left joins with Coalesce
        ' give 0 for a line that has none, e.g. 3 sub-lines and no products yields CanSub 3,
        ' CanPrd 0.
        strLibre = "With Can_Sub As(Select I12Lin, Count(*) As CanSub " &
                    "From " & tI12Sli & " " &
                    "Group by I12Lin), " &
                    "Can_Prd as(Select I20Lin, Count(*) as CanPrd " &
                    "From " & tI20Prd & " " &
                    "Group by I20Lin) " &
                    "Select a.*, 0 as I12Sub, ' ' as C12Nam, Coalesce(CanSub,0) as CanSub, Coalesce(CanPrd,0) as CanPrd " &
                    "From " & tI11Lin & "a Left Join Can_Sub b On b.I12Lin=I11Lin Left Join Can_Prd c On c.I20Lin=I11Lin " &
                    "Order by I11Lin " '-- Ok
        Dt11 = Conex.LeerLibre(strLibre)
        If Dt11.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt11.Rows(0))
        End If
    End Sub

    Sub LeeLinSub()
        Existe = False
        ' Each line appears once with I12Sub 0 and a blank name, followed by one row per sub-line.
        ' Ordering by I11Lin, I12Sub puts the line row first, and the pair (line, 0) stands for
        ' the line itself in UbicarEnDt.
        strLibre = "Select I11Lin, Trim(I11Nam) as I11Nam, 0 As I12Sub,' ' I12Nam  
                    From " & tI11Lin & "a Union Select I11Lin, Trim(I11Nam) as I11Nam, I12Sub, Trim(I12Nam) as I12Nam       
                    From " & tI11Lin & "b Inner Join " & tI12Sli & "on I12Lin = b.I11Lin 
                    Order by I11Lin, I12Sub " '-- Ok
        Dt11y12 = Conex.LeerLibre(strLibre)
        If Dt11y12.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt11y12.Rows(0))
        End If
    End Sub


    ''' <summary>
    ''' I11Cmt and the sub-line pair are read inside Try blocks, so a row without those columns
    ''' loads 0 and a blank instead of failing; LeeLinSub rows carry no I11Cmt.
    ''' </summary>
    Sub CargarRegistro(ByRef wr As DataRow)
        I11Lin = CInt(wr("I11Lin"))
        I11Nam = wr("I11Nam")
        Try
            I11Cmt = CInt(wr("I11Cmt"))
        Catch ex As Exception
            I11Cmt = 0
        End Try
        Try
            I12Sub = CInt(wr("I12Sub"))
            I12Nam = wr("I12Nam")
        Catch ex As Exception
            I12Sub = 0
            I12Nam = " "
        End Try
    End Sub

    Sub GrabaReg()
        strTabla = tI11Lin
        strCampos = "(I11Lin, I11Nam, I11Cmt)"
        ' Fields are separated with ';' first. Commas then become periods, and only after that ';'
        ' becomes the comma separator, outside quoted text, so the name is stored as typed. Swapping the
        ' two Replace calls would turn the separators into periods.
        strValores = "(" & I11Lin & "; '" & Replace(I11Nam, "'", "''") & "'; " & I11Cmt & ")"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Sub ModificaReg()
        strTabla = tI11Lin
        strFiltro = "I11Lin=" & I11Lin & " "
        ' Assignments are separated with ';' for the same reason as in GrabaReg, and Modificar
        ' passes them through Separadores.
        strValores = "I11Nam = '" & Replace(I11Nam, "'", "''") & "'; I11Cmt = " & I11Cmt
        Modificar()
    End Sub
    ''' <summary>
    ''' Uses strTabla, strFiltro and strValores exactly as the caller left them, so they must be set
    ''' first, as ModificaReg does.
    ''' </summary>
    Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' Sub-lines of the line are deleted before the line itself. IOerror is set if either delete
    ''' fails.
    ''' </summary>
    Sub EliminaReg()
        IOerror = False
        strTabla = tI12Sli '                                    'Eliminar Subliness
        ' The filter has no sub-line number, so every sub-line of the line is removed.
        strFiltro = "I12Lin=" & I11Lin & ""
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        strTabla = tI11Lin '                                    'Eliminar l'inea
        strFiltro = "I11Lin=" & I11Lin & ""
        IOerror = Conex.DeltDatos(strTabla, strFiltro) Or IOerror
    End Sub
    Sub UbicarEnDt(pLin As Integer, pSub As Integer, ByRef pNamL As String, ByRef pNamS As String)
        'Ubica I11Lin, I11Nam, I12Sub, I12Nam On DataTable Dt11y12 (con l'inea y sub-l'inea
        If Dt11y12 Is Nothing Then LeeLinSub()
        Existe = False
        pNamL = " "
        pNamS = " "
        I11Lin = 0
        I12Sub = 0
        If Dt11y12 Is Nothing Then LeeLinSub()
        strFiltro = "I11Lin = " & pLin & " and I12Sub = " & pSub
        Dim wr1() As DataRow = Dt11y12.Select(strFiltro)
        If wr1.Count > 0 Then
            Existe = True
            CargarRegistro(wr1(0))
            pNamL = I11Nam.Trim
            pNamS = I12Nam.Trim
        End If
    End Sub
    ''' <summary>
    ''' Dt11 is searched but never loaded here; with no prior read the method returns with pNamL
    ''' unchanged. After Lee_Reg11 with I11Lin &gt; 0, Dt11 holds only that one line.
    ''' </summary>
    Sub Ubica_Linea_EnDt(pLin As Integer, ByRef pNamL As String)
        'Ubica I11Lin, I11Nam in DataTable Dt11 whith Line information
        Existe = False
        If Dt11 Is Nothing Then Exit Sub
        pNamL = " "
        strFiltro = "I11Lin = " & pLin
        Dim wr1() As DataRow = Dt11.Select(strFiltro)
        If wr1.Count > 0 Then
            Existe = True
            CargarRegistro(wr1(0))
            pNamL = I11Nam.Trim
        End If
    End Sub
End Class
