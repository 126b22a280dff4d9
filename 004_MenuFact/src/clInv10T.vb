' Reads commodities from Inv10TyC, joined to their product type names and optionally to the lines
' of Inv11Lin, into two cached tables: Dt10T with one row per commodity and Dt10L with one row per
' commodity and line. UbicarEnDt looks up names in those tables and loads them if they are still
' Nothing, while CrearDataView copies a filtered, sorted subset into Dt10w and needs both already
' loaded. Inserts, updates and deletes touch only Inv10TyC, keyed by type and commodity code.
Imports MenuFact.SaguFact
Public Class clInv10t
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    Public Dt10T As DataTable = Nothing
    Public Dt10L As DataTable = Nothing
    Public Dt10w As DataTable = Nothing
    Private dr() As DataRow
    Public Existe As [Boolean] = False
    Public IOerror As [Boolean] = False
    Public HayError As [Boolean] = False
    Public TxtError As String = ""

    Public PrgTitulo As String = " ClInv10t - Commodities para agrupar Lineas de Producto"
    ' Tipo de Producto
    Public I10CTip As Integer = 0
    ' Commoditie Codigo
    Public I10COMM As Integer = 0
    ' Commoditie Nombre 
    Public I10CNam As String = " "
    'Nombre del Tipo de Producto
    Public I10Nam As String = " "
    '3 - Codigo del Sub-Grupo de Inventario
    Public I11Lin As Integer = 0
    'Nombre del SubGrupo
    Public I11Nam As String = " "

    Dim tInv10Tip As String = "Inv10Tip "
    Dim tInv10TyC As String = "Inv10TyC "
    Dim tInv11Lin As String = "Inv11Lin "

    Public Sub New()
        ' With parCualMotor 3 all three names get the P01LInvD prefix; each keeps its trailing
        ' space, which separates the name from the alias added in the joins.
        If Conex.parCualMotor = 3 Then
            tInv10Tip = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv10Tip
            tInv10TyC = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv10TyC
            tInv11Lin = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv11Lin
        End If
        strTabla = ""
        strFiltro = ""
        strCampos = ""
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Lee Commodities Origen y Tipos en la Misma Tabla
    ''' </sumary>
    '''
    Public Sub LeeReg_2()
        Existe = False
        strTabla = tInv10TyC & "a Left Join " & tInv10Tip & "b on b.I10Tip = a.I10CTip "
        ' The constant columns 0 as I11Lin and ' ' as I11Nam give Dt10T the same columns as Dt10L,
        ' so CargarRegistro, UbicarEnDt and CrearDataView can read either table alike.
        strCampos = "a.I10CTip, a.I10Comm, Trim(a.I10CNam) as I10CNam, " _
            & "Trim(b.I10Nam) as I10Nam, 0 as I11Lin, ' ' as I11Nam"
        ' The type filter is built again on each call. I10CTip 0 reads all types.
        strFiltro = ""
        If I10CTip > 0 Then
            strFiltro = "I10CTip = " & I10CTip
        End If
        strOrden = "Order By I10CTIP, I10Comm"
        Dt10T = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt10T.Rows.Count > 0 Then
            Existe = True
        End If

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Lee Commodities para las Lineas
    '''  la condicion general
    ''' </sumary>
    '''
    Public Sub LeeReg_3()
        Existe = False
        strTabla = tInv10TyC & "a Left Join " & tInv10Tip & "b on b.I10Tip = a.I10CTip " _
            & "Left Join " & tInv11Lin & "c on c.I11Cmt = a.I10Comm "
        strCampos = "a.I10CTip, a.I10Comm, Trim(a.I10CNam) as I10CNam, " _
            & "Trim(b.I10Nam) as I10Nam, c.I11Lin, Trim(c.I11Nam) as I11Nam"

        ' No type filter is applied here, whatever I10CTip holds, so Dt10L covers every type; a
        ' commodity without lines still gives one row, with null line columns.
        strFiltro = ""

        strOrden = "Order By I10CTIP, I10Comm, I11Lin"
        Dt10L = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt10L.Rows.Count > 0 Then
            Existe = True
        End If

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' con las columnas de la tabla pasadas en el datarow llena las variables
    ''' </sumary>
    ''' <param name="wr"></param>
    '''
    Sub CargarRegistro(ByRef wr As DataRow)

        I10CTip = wr.Item("I10CTip")
        I10COMM = wr.Item("I10COMM")
        I10CNam = wr.Item("I10CNam")
        ' The left joins can return nulls; if reading or trimming a column fails, the name falls
        ' back to a blank.
        Try
            I10Nam = wr.Item("I10Nam").trim()
        Catch ex As Exception
            I10Nam = " "
        End Try

        ' If reading I11Lin fails, I11Nam is not reached, so both are reset together.
        Try
            I11Lin = wr.Item("I11Lin")
            I11Nam = wr.Item("I11Nam").trim()
        Catch ex As Exception
            I11Lin = 0
            I11Nam = " "
        End Try

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Inserta Registro a la Tabla
    ''' </sumary>
    '''
    Public Sub GrabaReg()
        ' Trim drops the trailing space that the joins rely on for the alias.
        strTabla = tInv10TyC.Trim
        strCampos = "(I10CTip, I10COMM, I10CNam) "
        strValores = "(" & I10CTip & "; " & I10COMM & "; '" & Replace(I10CNam, "'", "''") & "')"
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Modifica un registro
    ''' </sumary>
    '''
    Public Sub ModificaReg()

        strTabla = tInv10TyC.Trim
        ' The key is type plus commodity code and only the name is assigned, so the key values are
        ' not changed here.
        strFiltro = "I10CTip=" & I10CTip & " AND I10COMM=" & I10COMM
        strValores = "I10CNam= '" & Replace(I10CNam, "'", "''") & "'"
        Modificar()

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' Modifica la tabla segun la condicion en el filtro
    ''' </sumary>
    '''
    Public Sub Modificar()

        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub

    ''' ---------------------------------------------------------------------------
    ''' <sumary>
    ''' elimina 
    ''' </sumary>
    '''
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv10TyC.Trim
        strFiltro = "I10Ctip=" & I10CTip & " AND I10COMM=" & I10COMM
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub UbicarEnDt(ByVal pTip As Integer, ByVal pCom As Integer, ByVal pLin As Integer, ByRef pNamC As String, ByRef pNamL As String)

        ' The outputs and the commodity and line fields are cleared first, so a miss leaves pNamC
        ' and pNamL blank and both codes at 0.
        Existe = False
        pNamC = " "
        pNamL = " "
        I10COMM = 0
        I11Lin = 0
        If Dt10T Is Nothing Then
            ' LeeReg_2 filters by the current I10CTip, so if that field is above zero at this
            ' point Dt10T holds only that one type.
            LeeReg_2()
        End If
        If Dt10L Is Nothing Then
            LeeReg_3()
        End If
        ' pLin 0 searches Dt10T; otherwise the line is added and Dt10L is searched. For example 2,
        ' 15, 3 gives I10CTip = 2 and I10Comm = 15 and I11Lin = 3.
        strFiltro = "I10CTip = " & pTip & " and I10Comm = " & pCom
        If pLin = 0 Then
            dr = Dt10T.Select(strFiltro)
        Else
            strFiltro = strFiltro & " and I11Lin = " & pLin
            dr = Dt10L.Select(strFiltro)
        End If

        If dr.Count > 0 Then
            Existe = True
            CargarRegistro(dr(0))
            pNamC = I10CNam.Trim
            ' When the row came from Dt10T its I11Nam is the constant blank, so pNamL comes back
            ' empty after Trim.
            pNamL = I11Nam.Trim
        End If

    End Sub


    Public Sub CrearDataView(ByVal pTip As Integer, ByVal pCom As Integer, Optional pLin As String = " ")

        ' Type 0 copies a whole table. Only an exact "L" selects the line table, and the default
        ' blank picks Dt10T. Neither table is loaded here if it is still Nothing.
        If pTip = 0 Then
            If pLin = "L" Then
                Dt10w = Dt10L.Copy
            Else
                Dt10w = Dt10T.Copy
            End If
        Else
            ' I11Lin can sort both tables because Dt10T carries it as a constant column.
            strOrden = "I10CTip, I10Comm, I11Lin"
            strFiltro = "I10CTip = " & pTip
            If pCom > 0 Then
                strFiltro = strFiltro & " and I10Comm = " & pCom
            End If
            If pLin = "L" Then
                dr = Dt10L.Select(strFiltro, strOrden)
            Else
                dr = Dt10T.Select(strFiltro, strOrden)
            End If
            If dr.Count > 0 Then
                Dt10w = dr.CopyToDataTable
            Else
                ' With no match Dt10w becomes an empty table with Dt10T's columns, even when the
                ' line table was searched.
                Dt10w = Dt10T.Clone
            End If
        End If

    End Sub

End Class
