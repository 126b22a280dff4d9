Imports LanmedexFact

Public Class ClOrc11

    '-----------------------------------------
    '  Tabla de Planificacion de Compras
    '-----------------------------------------

    '--> Atributos Públicos
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public MasFiltro As String = ""
    Public Dt11s As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public FechaDes As String = ""
    Public FechaHas As String = ""
    Public FechaHoy As Date
    '            ' -------------------------------------------------------------------------
    '--> Atributos Privados.
    '            ' -------------------------------------------------------------------------
    Private PrgTitulo As String = "ClOrc11: Planificacion de Compras "
    Public O11Cia As Integer = 0
    Public O11Tip As Integer = 0
    Public O11Lin As Integer = 0
    Public O11Sub As Integer = 0
    Public O11Orden As String = ""
    Public O11Meses As Integer = 0
    Public O11TpoRep As Decimal = 0
    Public O11FSegr As Decimal = 0
    Public O11Ciclo As Decimal = 0
    Public O11Moneda As String = "D"
    Public O11CostoD As Decimal = 0
    Public O11CostoH As Decimal = 0
    Public O11Fact As Integer = 0
    Public O11FacMes As Integer = 0
    Public O11User As String = ""
    Public O11Mod As String = ""
    Public O11TiempoTotal As Decimal = 0
    Public I10Nam As String = ""
    Public I11Nam As String = ""
    Public I12Nam As String = ""
    '    ' -------------
    '--> Atributos Desde Orc21 (Calificaciones)
    '    ' -------------
    Public O21FCal As String = " "
    Public NamOrden As String = ""

    ''' <summary>
    ''' Each table name ends in a space so that a join alias can be appended directly, as in "ORC11
    ''' a".
    ''' </summary>
    Dim tI10Tip As String = "Inv10Tip "
    Dim tI11Lin As String = "Inv11Lin "
    Dim tI12Sli As String = "Inv12Sli "
    Dim tORC11 As String = "ORC11 "
    Dim tORC21 As String = "ORC21 "
    Public Sub New()
        ' When parCualMotor is 3, every table name is prefixed with P01LInvD and a dot, so a query
        ' reads for example "<P01LInvD>.ORC11 a".
        If Conex.parCualMotor = 3 Then
            tORC11 = SegLanmedex.wp01a.P01LInvD & "." & tORC11
            tORC21 = SegLanmedex.wp01a.P01LInvD & "." & tORC21
            tI10Tip = SegLanmedex.wp01a.P01LInvD & "." & tI10Tip
            tI11Lin = SegLanmedex.wp01a.P01LInvD & "." & tI11Lin
            tI12Sli = SegLanmedex.wp01a.P01LInvD & "." & tI12Sli
        End If
        strTabla = ""
        strFiltro = ""
    End Sub
    Public Sub LeeReg()
        ' The derived table groups ORC21 by the five key columns and keeps Max(O21FCal), so each
        ' planning row joins to at most one rating date. The left joins keep planning rows that
        ' have no name or rating, which then come back as nulls.
        strTabla = tORC11 & "a Left Join " & tI10Tip & "b On I10Tip = O11Tip Left Join " & tI11Lin & "c On I11Lin = O11Lin Left Join " & tI12Sli & "d On I12Lin = O11Lin And I12Sub = O11Sub Left join (Select O21Cia, O21Tip, O21Lin, O21Sub, O21Orden, Max(O21FCal) as O21FCal 
                        From " & tORC21 & "e
                    Group by O21Cia, O21Tip, O21Lin, O21Sub, O21Orden) as O21FCal 
                    on O21Cia= O11Cia and O21Tip=O11Tip and O21Lin=O11Lin and O21SUB=O11Sub and O21Orden=O11Orden "
        ' O11TiempoTotal is computed in the query rather than stored; for example, TpoRep 10,
        ' FSegr 5 and Ciclo 3 give 18.
        strCampos = "a.*, (O11TpoRep+O11FSegr+O11Ciclo) as O11TiempoTotal, 
                    Trim(I10Nam) as I10Nam , Trim(I11Nam) as I11Nam, Trim(I12Nam) as I12Nam, O21FCal "

        strFiltro = "O11Cia = " & FacDTMem.ww01a.I01Cia
        ' A key field left at zero places no restriction on that column.
        If O11Tip > 0 Then
            strFiltro &= " and O11Tip = " & O11Tip
        End If

        If O11Lin > 0 Then
            ' O11Sub and O11Orden narrow the filter only when O11Lin is set; with O11Lin = 0 they
            ' are ignored.
            If O11Sub = 0 Then        '... Traer Toda la Linea
                strFiltro &= " and O11Lin = " & O11Lin
            Else       '... Traer ese SubLinea , o bieno Grupo ó Clase. 
                strFiltro &= " and O11Lin = " & O11Lin & " and O11Sub = " & O11Sub
            End If
            If O11Orden.Length > 0 Then
                ' @p0 is bound to O11Orden, which is always passed to LeerDatos, even when the
                ' filter does not use it.
                strFiltro &= " and O11Orden = @p0 "
            End If
        End If

        strOrden = "Order By O11Cia, O11Tip, O11Lin, O11Sub, O11Orden "
        ' Existe is reset before reading. When no rows come back, the fields keep whatever values
        ' they held before.
        Existe = False
        Dt11s = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden, O11Orden)
        If Dt11s.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt11s.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' The ORC11 columns are assigned directly, so a DBNull in any of them makes the conversion
    ''' throw. Each joined or computed column is wrapped in its own Try, because it can be null from
    ''' a left join, or missing when the row comes from a table without it; these fall back to 0 or
    ''' " ".
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        '.... Cargar Registro
        O11Cia = wr("O11Cia")
        O11Tip = wr("O11Tip")
        O11Lin = wr("O11Lin")
        O11Sub = wr("O11Sub")
        O11Orden = wr("O11Orden")

        O11Meses = wr("O11Meses")
        O11TpoRep = wr("O11TpoRep")
        O11FSegr = wr("O11FSegr")
        O11Ciclo = wr("O11Ciclo")
        O11Moneda = wr("O11Moneda")
        O11CostoD = wr("O11CostoD")
        O11CostoH = wr("O11CostoH")
        O11Fact = wr("O11Fact")
        O11FacMes = wr("O11FacMes")
        O11User = wr("O11User")
        O11Mod = wr("O11Mod")
        Try
            O11TiempoTotal = wr("O11TiempoTotal")
        Catch ex As Exception
            O11TiempoTotal = 0
        End Try

        Try
            I10Nam = wr("I10Nam")
        Catch ex As Exception
            I10Nam = " "
        End Try

        Try
            I11Nam = wr("I11Nam")
        Catch ex As Exception
            I11Nam = " "
        End Try

        Try
            I12Nam = wr("I12Nam")
        Catch ex As Exception
            I12Nam = " "
        End Try

        Try
            O21FCal = wr("O21FCal")
        Catch ex As Exception
            O21FCal = " "
        End Try
    End Sub

    '===============================     GRABAR EN LA BASE DE DATOS   ================================================
    Public Sub GrabaReg()
        ' Pon_Auditoria runs first so that O11User and O11Mod are filled before they are bound as
        ' @p2 and @p3.
        Pon_Auditoria()
        strTabla = tORC11
        strCampos = "(O11Cia, O11Tip, O11Lin, O11Sub, O11Orden, O11Meses, O11TpoRep, O11FSegr, O11Ciclo, O11Moneda, O11CostoD, O11CostoH, O11Fact, O11FacMes, O11User, O11Mod)"
        ' Numbers are concatenated inline, while O11Orden, O11Moneda, O11User and O11Mod are bound
        ' as @p0 to @p3, in the same order as the arguments passed to WritDatos.
        strValores = "(" & O11Cia & "; " & O11Tip & "; " & O11Lin & "; " & O11Sub & "; @p0; " &
                           O11Meses & "; " & O11TpoRep & "; " & O11FSegr & "; " & O11Ciclo & "; @p1; " &
                           O11CostoD & "; " & O11CostoH & "; " &
                           O11Fact & "; " & O11FacMes & "; @p2; @p3)"

        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores, O11Orden, O11Moneda, O11User, O11Mod)
    End Sub
    Public Sub ModificarReg()
        Pon_Auditoria()
        strTabla = tORC11
        ' The five key columns identify the row. The SET list below does not change any of them,
        ' so a key change needs a delete followed by an insert.
        strFiltro = "O11Cia = " & O11Cia & " and O11Tip = " & O11Tip & " and O11Lin = " & O11Lin & " and O11Sub = " & O11Sub & " and O11Orden = @p0 "

        strValores = "O11Meses = " & O11Meses & "; " &
                     "O11TpoRep = " & O11TpoRep & "; " &
                     "O11FSegr = " & O11FSegr & "; " &
                     "O11Ciclo = " & O11Ciclo & "; " &
                     "O11Moneda = @p1; " &
                     "O11CostoD = " & O11CostoD & "; " &
                     "O11CostoH = " & O11CostoH & "; " &
                     "O11Fact = " & O11Fact & "; " &
                     "O11FacMes = " & O11FacMes & "; " &
                     "O11User = @p2; " &
                     "O11Mod = @p3 "


        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro, O11Orden, O11Moneda, O11User, O11Mod)
    End Sub
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tORC11
        ' The delete matches the full five-column key, with O11Orden bound as @p0.
        strFiltro = "O11Cia = " & O11Cia & " and O11Tip = " & O11Tip & " and O11Lin = " & O11Lin & " and O11Sub = " & O11Sub & " and O11Orden = @p0 "
        IOerror = Conex.DeltDatos(strTabla, strFiltro, O11Orden)
    End Sub
    Public Sub Ubicar_En_Dt(pCia As Integer, pTip As Integer, pLin As Integer, pSub As Integer, pOrd As String)
        ' ------------------------------------------------------------------------------
        ' PROPOSITO: Hago un Select en el Datatable para saber si un registro existe
        '            o no.  y si existe lo cargo en los campos de la clase.
        ' ------------------------------------------------------------------------------
        Existe = False
        TxtError = "(ClOrc11) No Existe El Registro: " & O11Cia.ToString()

        ' This uses DataTable.Select syntax on the cached Dt11s, with pOrd quoted inline. Only the
        ' first matching row is loaded into the fields.
        strFiltro = "O11Cia = " & pCia & " And O11Tip = " & pTip & " And O11Lin = " & pLin & " And O11Sub = " & pSub & " And O11Orden = '" & pOrd & "' "

        Dim wr1() As DataRow = Dt11s.Select(strFiltro)
        If wr1.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro(wr1(0))
        End If

    End Sub
    Public Sub Calcular_Fechas()
        ' With O11Meses = 6, FechaHas is today and FechaDes is six months earlier, both in
        ' yyyy-MM-dd form. O11Meses = 0 makes the two equal.
        Dim wFech As Date = FacDTMem.ww00a.I00Hoy
        FechaHas = String.Format("{0:yyyy-MM-dd}", wFech)
        wFech = wFech.AddMonths(O11Meses * -1)
        FechaDes = String.Format("{0:yyyy-MM-dd}", wFech)

    End Sub
    Private Sub Pon_Auditoria()
        ' O11Mod receives I00Hoy converted to a string.
        O11Mod = FacDTMem.ww00a.I00Hoy
        O11User = SegLanmedex.wp03a.P03aNombre.Trim()
        ' Names longer than 20 characters are cut to their first 20 characters to fit the audit
        ' column.
        If O11User.Length > 20 Then
            O11User = O11User.Substring(0, 20)
        End If
    End Sub
End Class
