' Shows a trial balance for one fiscal year and period in a modal grid and passes the finished
' table to a print class. PrgCh1111a stores the company, year, period, level and column mode, then
' opens the dialog; its Load handler fetches the balance rows into DT11a and merges them into
' DT11b. It then runs CalcularTotales, EliminaCeros and AgregarTotales in that order.
' CalcularTotales rolls each row's amounts into the header rows above it and marks headers with
' non-zero children, EliminaCeros drops zero rows using that mark, and AgregarTotales inserts
' subtotal and class-total rows around the remaining headers. SavCol picks the layout: 4 shows
' period columns and any other value shows the year columns, both on screen and in print.
Imports LanmedexComun.ConDTMem
Imports LanmedexComun.VGlobal
Imports LanmedexComun.clLanmedex
Imports LanmedexComun.SegLanmedex
Public Class Ch1111a
    ''' <summary>
    ''' Balance source, created anew by UbicaDatos each time the form loads.
    ''' </summary>
    Dim wC11s As clCon11s = Nothing
    'Variables de Programa, Globales
    Dim PrgTitulo As String = " - Balance de comprobación"
    Dim AreaRetorno As String
    'Variables Salvadas para impresion
    Dim SavCiaNro As Integer = 0
    Dim SavCiaNam As String = " "
    Dim SavCiaCta As Integer = 0
    Dim SavEjr As Integer = 0
    Dim SavPdo As Integer = 0
    Dim SavNiv As String = 0
    Dim SavCol As Integer = 0
    ''' <summary>
    ''' Filled by DameFechaPdo in PrgCh1111a; SavFehH is also cut into the report title.
    ''' </summary>
    Dim SavFehD As String = 0
    Dim SavFehH As String = 0
    Dim PdoH As String
    'Var SQL
    Dim strTabla As String
    Dim strCampos As String
    Dim Filtro As String
    Dim Orden As String
    Dim Valores As String
    ''' <summary>
    ''' Balance rows as returned by wC11s, which may hold several consecutive rows for one account.
    ''' </summary>
    Dim DT11a As DataTable
    ''' <summary>
    ''' Merged, totalled and filtered table bound to the grid and sent to printing; it must start as
    ''' Nothing because ArmaDT11b uses that to detect its first row.
    ''' </summary>
    Dim DT11b As DataTable = Nothing
    'Var Locales
    Dim w03Flg As Integer
    Dim wSalAnt As Decimal
    Dim wDebEjr As Decimal
    Dim wHabEjr As Decimal
    Dim wPdoAnt As Decimal
    Dim wDebPdo As Decimal
    Dim wHabPdo As Decimal
    Dim wSalAct As Decimal
    Dim Leidos As Integer
    Dim TxtError As String
    Dim HayError As Boolean
    Dim Titulo1 As String
    Dim Titulo2 As String
    Public Sub PrgCh1111a(ByVal pEjr As Integer, ByVal PPdo As Integer, ByVal PCol As Integer, ByVal pNiv As String)
        'INICIALIZAR VARIABLES DE ASIGNACION DE DATOS
        Me.Text = Me.Name + ", Operador:" + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CType(SegSagu.Wp03a.P03aNIV, String)
        SavCiaNro = ConDTMem.wCon01c.C01Cia
        SavCiaNam = ConDTMem.wCon01c.C01Nom.Trim
        SavCiaCta = ConDTMem.wCon01c.C01Cta
        SavEjr = pEjr
        SavPdo = PPdo
        SavCol = PCol
        SavNiv = pNiv
        PdoH = SavPdo.ToString
        ' Pads a single-digit period, so 3 becomes "03"; two-digit periods pass unchanged.
        If PdoH.Length < 2 Then
            PdoH = "0" + PdoH
        End If
        ' Fills SavFehD and SavFehH for the chosen year and period; the title below needs SavFehH
        ' to have at least ten characters.
        ConDTMem.wCon02e.DameFechaPdo(SavFehD, SavFehH, SavEjr, SavPdo)
        ' The end date is rebuilt from characters 8-9, then 4-7, then 0-3, so text laid out as
        ' YYYY-MM-DD appears as DD-MM-YYYY.
        Titulo1 = vbTab + "BALANCE DE COMPROBACION" + vbTab + vbTab + _
                                                "Ejercicio: " + SavEjr.ToString + _
                                                "  Periodo: " + PdoH + vbTab + vbTab + _
                                                "Termina el: " + SavFehH.Substring(8, 2) + SavFehH.Substring(4, 4) + SavFehH.Substring(0, 4)
        Titulo2 = vbTab + SavCiaNam.Trim
        Titulos.Text = vbNewLine + Titulo1 + vbNewLine + Titulo2
        ' When this changes the value it raises AutoGenerateColumnsChanged, which shows or hides
        ' columns by SavCol, so SavCol must already be stored above.
        DGSaldo.AutoGenerateColumns = False
        'Carga y Despliega el Archivo
        Me.ShowDialog()
    End Sub
    Private Sub Ch1111a_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Refresh()
        Me.Cursor = Cursors.WaitCursor
        UbicaDatos()
        ArmaDT11b()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub UbicaDatos()
        wC11s = New clCon11s
        wC11s.Armar_Balance_Cta_6c(SavNiv, SavEjr, SavPdo)
        ' Copy brings rows and schema; with no rows only the schema is cloned, so DT11a always has
        ' the columns the later code reads.
        If wC11s.Dt11s.Rows.Count > 0 Then
            DT11a = wC11s.Dt11s.Copy
        Else
            DT11a = wC11s.Dt11s.Clone
        End If
    End Sub
    ''' <summary>
    ''' Collapses each run of rows sharing C03CTAE into one DT11b row by adding their amounts to the
    ''' run's first row. Only adjacent rows merge, so DT11a needs to arrive ordered by account.
    ''' </summary>
    Private Sub ArmaDT11b()
        Dim I As Integer = 0
        Dim XDr As DataRow
        For Each XDr In DT11a.Rows
            ' DT11b takes the schema of the first row. With no rows it is cloned empty after the loop.
            If DT11b Is Nothing Then
                DT11b = DT11a.Clone
                DT11b.ImportRow(XDr)
            Else
                I = DT11b.Rows.Count - 1
                ' Compares with the last row imported, the one the current run is being added
                ' into.
                If DT11b.Rows(I)("C03CTAE") <> XDr("C03CTAE") Then
                    DT11b.ImportRow(XDr)
                Else
                    'Temenos Saldos Iniciales (Del Ejercicio)
                    wSalAnt = XDr("C11SalAnt")
                    wDebEjr = XDr("C11DebEjr")
                    wHabEjr = XDr("C11HabEjr")
                    'Actualizo Saldos
                    wDebPdo = XDr("C11DebPdo")
                    wHabPdo = XDr("C11HabPdo")
                    DT11b.Rows(I)("C11SalAnt") += wSalAnt
                    DT11b.Rows(I)("C11DebEjr") += wDebEjr
                    DT11b.Rows(I)("C11HabEjr") += wHabEjr
                    ' PdoAnt and SalAct here use only the current row's amounts; CalcularTotales
                    ' recomputes both from the summed columns for every DT11b row.
                    DT11b.Rows(I)("C11PdoAnt") = wSalAnt + (wDebEjr - wHabEjr) - (wDebPdo - wHabPdo)
                    DT11b.Rows(I)("C11DebPdo") += wDebPdo
                    DT11b.Rows(I)("C11HabPdo") += wHabPdo
                    DT11b.Rows(I)("C11SalAct") = wSalAnt + (wDebEjr - wHabEjr)
                End If
            End If
            DT11a.AcceptChanges()
        Next
        If DT11b Is Nothing Then
            DT11b = DT11a.Clone
        End If
        ' Order matters: EliminaCeros reads the wTot mark set by CalcularTotales, and
        ' AgregarTotales places totals only around the rows that survive.
        CalcularTotales()
        EliminaCeros()
        AgregarTotales()
        Leidos = DT11b.Rows.Count
        ' The count includes the total rows AgregarTotales inserted.
        LblCanReg.Text = "LINEAS" & vbNewLine & Leidos

        DGSaldo.DataSource = DT11b

    End Sub
    ''' <summary>
    ''' Computes each row's PdoAnt and SalAct and adds its amounts into every registered header
    ''' (C03Top "T") with a smaller level number, down to level 1. wTots keeps the latest header
    ''' seen at each level as a reference into DT11b, so the additions change those rows in place.
    ''' C03Flg must lie from 0 to 9 to index wTots.
    ''' </summary>
    Private Sub CalcularTotales()
        Dim wTots(9) As DataRow
        Dim DR2 As DataRow
        For Each DR2 In DT11b.Rows
            'Asigno los Totales De cada Flag
            w03Flg = DR2("C03Flg")
            ' A header registers before its amounts are added and adds only to lower level
            ' numbers, so it never adds into itself.
            If DR2("C03Top") = "T" Then
                wTots(w03Flg) = DR2
            End If
            wSalAnt = DR2("C11SalAnt")
            wDebEjr = DR2("C11DebEjr")
            wHabEjr = DR2("C11HabEjr")
            wDebPdo = DR2("C11DebPdo")
            wHabPdo = DR2("C11HabPdo")
            ' With SalAnt 100, DebEjr 50, HabEjr 20, DebPdo 10 and HabPdo 5: SalAct = 100 + 30 =
            ' 130 and PdoAnt = 130 - 5 = 125.
            wPdoAnt = wSalAnt + (wDebEjr - wHabEjr) - (wDebPdo - wHabPdo)
            DR2("C11PdoAnt") = wPdoAnt
            wSalAct = wSalAnt + (wDebEjr - wHabEjr)
            DR2("C11SalAct") = wSalAct
            'Recorro hacia arriba Para Acumular Los Totales(Niveles a imprimir)
            For I As Integer = w03Flg - 1 To 1 Step -1
                If wTots(I) Is Nothing Then
                    Continue For
                Else
                    ' A header gets "*" when any descendant has a non-zero opening, period debit,
                    ' period credit or current balance; EliminaCeros keeps zero headers that carry
                    ' it.
                    If wSalAnt <> 0 Or wDebPdo <> 0 Or wHabPdo <> 0 Or wSalAct <> 0 Then
                        wTots(I)("wTot") = "*"
                    End If
                    wTots(I)("C11SalAnt") += wSalAnt
                    wTots(I)("C11DebEjr") += wDebEjr
                    wTots(I)("C11HabEjr") += wHabEjr
                    wTots(I)("C11PdoAnt") += wPdoAnt
                    wTots(I)("C11DebPdo") += wDebPdo
                    wTots(I)("C11HabPdo") += wHabPdo
                    wTots(I)("C11SalAct") += wSalAct
                End If
            Next
        Next
        ' Leaves every row Unchanged, so EliminaCeros can mark rows Deleted without removing them
        ' mid-loop.
        DT11b.AcceptChanges()

    End Sub
    Private Sub AgregarTotales()

        Dim wTots(9) As DataRow
        Dim wRow2 As DataRow
        Dim wNivelMayor As Integer
        Dim wFlg As Integer
        Dim wSalTem(4, 6) As Decimal
        Dim wCta As String
        Dim wIndicadorRuptura As Integer = 0
        Dim wFlgAnt As Integer = 0
        For I As Integer = 1 To 9 Step 1
            wTots(I) = Nothing
        Next
        Dim Fin As Integer
        Fin = 0
        For I As Integer = 0 To DT11b.Rows.Count - 1
            wRow2 = DT11b.Rows(I + Fin)
            wFlg = wRow2("C03FLG")
            ' The counter rises each time the level number drops, so levels 1, 2, 3, 2 get 0, 0,
            ' 0, 1.
            If wFlg < wFlgAnt Then
                wIndicadorRuptura = wIndicadorRuptura + 1
            End If
            wRow2("IndicadorRuptura") = wIndicadorRuptura
            wFlgAnt = wFlg
            If wRow2("C03CtaE") = "1" Then
                wSalTem(1, 1) = wRow2("C11SalAnt")
                wSalTem(1, 2) = wRow2("C11DebEjr")
                wSalTem(1, 3) = wRow2("C11HabEjr")
                wSalTem(1, 4) = wRow2("C11PdoAnt")
                wSalTem(1, 5) = wRow2("C11DebPdo")
                wSalTem(1, 6) = wRow2("C11HabPdo")
            ElseIf wRow2("C03CtaE") = "2" Then
                wSalTem(2, 1) = wRow2("C11SalAnt")
                wSalTem(2, 2) = wRow2("C11DebEjr")
                wSalTem(2, 3) = wRow2("C11HabEjr")
                wSalTem(2, 4) = wRow2("C11PdoAnt")
                wSalTem(2, 5) = wRow2("C11DebPdo")
                wSalTem(2, 6) = wRow2("C11HabPdo")
            ElseIf wRow2("C03CtaE") = "3" Then
                wSalTem(3, 1) = wRow2("C11SalAnt")
                wSalTem(3, 2) = wRow2("C11DebEjr")
                wSalTem(3, 3) = wRow2("C11HabEjr")
                wSalTem(3, 4) = wRow2("C11PdoAnt")
                wSalTem(3, 5) = wRow2("C11DebPdo")
                wSalTem(3, 6) = wRow2("C11HabPdo")
            ElseIf wRow2("C03Flg") = 1 Then
                wSalTem(4, 1) += wRow2("C11SalAnt")
                wSalTem(4, 2) += wRow2("C11DebEjr")
                wSalTem(4, 3) += wRow2("C11HabEjr")
                wSalTem(4, 4) += wRow2("C11PdoAnt")
                wSalTem(4, 5) += wRow2("C11DebPdo")
                wSalTem(4, 6) += wRow2("C11HabPdo")
            End If
            Try
                ' The name is indented two spaces per level below 1, so level 3 gets four. Level 0
                ' is not indented.
                wCta = StrDup(Math.Max(CInt(wRow2("C03Flg")) - 1, 0) * 2, " ") & wRow2("C03NOM")
            Catch ex As Exception
                wCta = "Error el Tratar De Armar"
            End Try
            wRow2("C03NOM") = wCta
            ' A "T" header closes the open group when its level already holds a header; an "M" row
            ' closes it when its level number is below wNivelMayor. Both flush totals from
            ' wNivelMayor - 1 down to this row's level.
            If wRow2("C03Top") = "T" Or (wRow2("C03Top") = "M" And wNivelMayor > wRow2("C03Flg")) Then
                If wRow2("C03Top") = "T" Then
                    w03Flg = wRow2("C03Flg")
                    If wTots(w03Flg) Is Nothing Then
                        wTots(w03Flg) = wRow2
                        wNivelMayor = w03Flg
                        ' Clears the slot one level deeper so a header from an earlier branch is
                        ' not totalled under this one.
                        wTots(wNivelMayor + 1) = Nothing
                    Else
                        ' Totals go in at I + Fin, ahead of this header, and the returned count
                        ' shifts later reads.
                        Fin += InsertarTotal(I + Fin, wNivelMayor - 1, wTots, wSalTem, wIndicadorRuptura)
                        wTots(w03Flg) = wRow2
                        wNivelMayor = w03Flg
                        wTots(wNivelMayor + 1) = Nothing
                    End If
                Else
                    w03Flg = wRow2("C03Flg")
                    Fin += InsertarTotal(I + Fin, wNivelMayor - 1, wTots, wSalTem, wIndicadorRuptura)
                    wNivelMayor = w03Flg
                    wTots(w03Flg) = Nothing
                End If
            Else
                wNivelMayor = wRow2("C03Flg")
            End If
        Next
        ' A lower bound of 1 flushes every header still open; the closing rows are then appended
        ' at the end.
        w03Flg = 1
        InsertarTotal(DT11b.Rows.Count, wNivelMayor, wTots, wSalTem, wIndicadorRuptura)
        InsertarUltimoTotal(DT11b.Rows.Count, wSalTem)
        DT11b.AcceptChanges()
    End Sub
    ''' <summary>
    ''' For each registered header from level w03UltFlg down to w03Flg, inserts a "Total:" row at
    ''' Posicion and returns how many rows it added. The header's amounts and wTot move to its total
    ''' row and become DBNull on the header, so each figure appears once. After a class "2" total it
    ''' adds an asset-plus-liability row; after class "3" it adds a liability-plus-equity row and an
    ''' all-three row, all taken from Totales.
    ''' </summary>
    Private Function InsertarTotal(ByVal Posicion As Integer, _
                                   ByVal w03UltFlg As Integer, _
                                   ByRef CualRow() As DataRow, _
                                   ByRef Totales(,) As Decimal, _
                                   ByVal pIndicadorRuptura As Integer) As Integer
        Dim wRow3 As DataRow

        Dim wInsertadas As Integer

        ' Totals get the break counter minus one, then two more each time: a passed 3 gives 2, 4,
        ' 6.
        pIndicadorRuptura = pIndicadorRuptura - 1

        For I As Integer = w03UltFlg To w03Flg Step -1
            If CualRow(I) Is Nothing Then
                Continue For
            Else
                wRow3 = DT11b.NewRow
                wRow3("C03CTAE") = CualRow(I)("C03CTAE")
                ' Trim drops the level indent that AgregarTotales added to the name.
                wRow3("C03NOM") = "Total: " + CualRow(I)("C03NOM").ToString.Trim
                wRow3("C11SalAnt") = CualRow(I)("C11SalAnt")
                wRow3("C11DebEjr") = CualRow(I)("C11DebEjr")
                wRow3("C11HabEjr") = CualRow(I)("C11HabEjr")
                wRow3("C11PdoAnt") = CualRow(I)("C11PdoAnt")
                wRow3("C11DebPdo") = CualRow(I)("C11DebPdo")
                wRow3("C11HabPdo") = CualRow(I)("C11HabPdo")
                wRow3("C11SalAct") = CualRow(I)("C11SalAct")
                wRow3("C03FLG") = CualRow(I)("C03FLG")
                wRow3("C03Top") = CualRow(I)("C03Top")
                wRow3("wTot") = CualRow(I)("wTot")
                wRow3("IndicadorRuptura") = pIndicadorRuptura
                pIndicadorRuptura = pIndicadorRuptura + 2
                CualRow(I)("C11SalAnt") = System.DBNull.Value
                CualRow(I)("C11DebEjr") = System.DBNull.Value
                CualRow(I)("C11HabEjr") = System.DBNull.Value
                CualRow(I)("C11PdoAnt") = System.DBNull.Value
                CualRow(I)("C11DebPdo") = System.DBNull.Value
                CualRow(I)("C11HabPdo") = System.DBNull.Value
                CualRow(I)("C11SalAct") = System.DBNull.Value

                CualRow(I)("wTot") = System.DBNull.Value
                DT11b.Rows.InsertAt(wRow3, Posicion)

                Posicion += 1
                wInsertadas += 1

                ' The copied C03CTAE tells which class header has just been closed.
                If wRow3("C03CTAE") = "2" Then
                    wRow3 = DT11b.NewRow
                    wRow3("C03CTAE") = "1+2"
                    wRow3("C03Top") = ""
                    wRow3("C03NOM") = "    TOTAL ACTIVO Y PASIVO"
                    wRow3("C11SalAnt") = Totales(1, 1) + Totales(2, 1)
                    wRow3("C11DebEjr") = Totales(1, 2) + Totales(2, 2)
                    wRow3("C11HabEjr") = Totales(1, 3) + Totales(2, 3)
                    wRow3("C11DebPdo") = Totales(1, 5) + Totales(2, 5)
                    wRow3("C11HabPdo") = Totales(1, 6) + Totales(2, 6)
                    ' Uses the same formulas as CalcularTotales, applied to the summed class
                    ' amounts.
                    wRow3("C11PdoAnt") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr")) - (wRow3("C11DebPdo") - wRow3("C11HabPdo"))
                    wRow3("C11SalAct") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr"))
                    DT11b.Rows.InsertAt(wRow3, Posicion)
                    Posicion += 1
                    wInsertadas += 1
                ElseIf wRow3("C03CTAE") = "3" Then
                    wRow3 = DT11b.NewRow
                    wRow3("C03CTAE") = "2+3"
                    wRow3("C03Top") = ""
                    wRow3("C03NOM") = "    TOTAL PASIVO Y PATRIMONIO"
                    wRow3("C11SalAnt") = Totales(2, 1) + Totales(3, 1)
                    wRow3("C11DebEjr") = Totales(2, 2) + Totales(3, 2)
                    wRow3("C11HabEjr") = Totales(2, 3) + Totales(3, 3)
                    wRow3("C11DebPdo") = Totales(2, 5) + Totales(3, 5)
                    wRow3("C11HabPdo") = Totales(2, 6) + Totales(3, 6)
                    wRow3("C11PdoAnt") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr")) - (wRow3("C11DebPdo") - wRow3("C11HabPdo"))
                    wRow3("C11SalAct") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr"))
                    DT11b.Rows.InsertAt(wRow3, Posicion)
                    Posicion += 1
                    wInsertadas += 1
                    wRow3 = DT11b.NewRow
                    wRow3("C03CTAE") = "1+2+3"
                    wRow3("C03Top") = ""
                    wRow3("C03NOM") = "    TOTAL ACTIVO, PASIVO Y PATRIMONIO"
                    wRow3("C11SalAnt") = Totales(1, 1) + Totales(2, 1) + Totales(3, 1)
                    wRow3("C11DebEjr") = Totales(1, 2) + Totales(2, 2) + Totales(3, 2)
                    wRow3("C11HabEjr") = Totales(1, 3) + Totales(2, 3) + Totales(3, 3)
                    wRow3("C11DebPdo") = Totales(1, 5) + Totales(2, 5) + Totales(3, 5)
                    wRow3("C11HabPdo") = Totales(1, 6) + Totales(2, 6) + Totales(3, 6)
                    wRow3("C11PdoAnt") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr")) - (wRow3("C11DebPdo") - wRow3("C11HabPdo"))
                    wRow3("C11SalAct") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr"))
                    DT11b.Rows.InsertAt(wRow3, Posicion)
                    Posicion += 1
                    wInsertadas += 1
                End If
            End If
        Next
        Return wInsertadas

    End Function
    ''' <summary>
    ''' Appends a result row from wSalTem row 4, then a company row summing rows 1-4; the caller
    ''' passes the table length so both land at the end.
    ''' </summary>
    Private Sub InsertarUltimoTotal(ByVal Posicion As Integer, _
                                    ByRef Totales(,) As Decimal)
        Dim wRow3 As DataRow
        wRow3 = DT11b.NewRow
        wRow3("C03CTAE") = "4+5+6+7+8+9"
        wRow3("C03Top") = ""
        wRow3("C03NOM") = "    TOTAL UTILIDAD O PERDIDA DEL EJERCICIO"
        wRow3("C11SalAnt") = Totales(4, 1)
        wRow3("C11DebEjr") = Totales(4, 2)
        wRow3("C11HabEjr") = Totales(4, 3)
        wRow3("C11DebPdo") = Totales(4, 5)
        wRow3("C11HabPdo") = Totales(4, 6)
        wRow3("C11PdoAnt") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr")) - (wRow3("C11DebPdo") - wRow3("C11HabPdo"))
        wRow3("C11SalAct") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr"))
        DT11b.Rows.InsertAt(wRow3, Posicion)
        ' Posicion is by value, so this only puts the second row after the first.
        Posicion += 1
        wRow3 = DT11b.NewRow
        wRow3("C03CTAE") = ""
        wRow3("C03Top") = ""
        wRow3("C03NOM") = "    TOTAL COMPAÑIA"
        wRow3("C11SalAnt") = Totales(1, 1) + Totales(2, 1) + Totales(3, 1) + Totales(4, 1)
        wRow3("C11DebEjr") = Totales(1, 2) + Totales(2, 2) + Totales(3, 2) + Totales(4, 2)
        wRow3("C11HabEjr") = Totales(1, 3) + Totales(2, 3) + Totales(3, 3) + Totales(4, 3)
        wRow3("C11DebPdo") = Totales(1, 5) + Totales(2, 5) + Totales(3, 5) + Totales(4, 5)
        wRow3("C11HabPdo") = Totales(1, 6) + Totales(2, 6) + Totales(3, 6) + Totales(4, 6)
        wRow3("C11PdoAnt") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr")) - (wRow3("C11DebPdo") - wRow3("C11HabPdo"))
        wRow3("C11SalAct") = wRow3("C11SalAnt") + (wRow3("C11DebEjr") - wRow3("C11HabEjr"))
        DT11b.Rows.InsertAt(wRow3, Posicion)

    End Sub
    ''' <summary>
    ''' Deletes rows whose shown amounts are all zero: with SavCol 4 PdoAnt, DebPdo and HabPdo,
    ''' otherwise SalAnt, DebEjr, HabEjr, DebPdo and HabPdo. "M" rows go whenever zero; other rows
    ''' stay when wTot is "*".
    ''' </summary>
    Private Sub EliminaCeros()
        Dim wOcultar As Boolean
        For Each XRow In DT11b.Rows
            wOcultar = False
            If SavCol = 4 Then
                If XRow("C11PdoAnt") = 0 And XRow("C11DebPdo") = 0 And XRow("C11HabPdo") = 0 Then
                    wOcultar = True
                End If
            Else
                If XRow("C11SalAnt") = 0 And XRow("C11DebEjr") = 0 And XRow("C11HabEjr") = 0 And _
                   XRow("C11DebPdo") = 0 And XRow("C11HabPdo") = 0 Then
                    wOcultar = True
                End If
            End If
            If wOcultar Then
                If XRow("C03Top") = "M" Then
                    ' Rows are Unchanged here, so Delete only marks them and the For Each
                    ' continues; AcceptChanges below removes them.
                    XRow.delete()
                Else
                    If XRow("wTot") <> "*" Then
                        XRow.delete()
                    End If
                End If
            End If
        Next
        DT11b.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Printing gets the same DT11b and title as the screen, in the layout chosen by SavCol.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        Dim wCh1111p As New Ch1111p
        If SavCol = 4 Then
            wCh1111p.Ch1111p4a(DT11b, Titulo1)
        Else
            wCh1111p.Ch1111p6a(DT11b, Titulo1)
        End If
    End Sub

    ''' <summary>
    ''' Columns are not generated, so these names must exist among the grid's designed columns.
    ''' </summary>
    Private Sub DGSaldo_AutoGenerateColumnsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGSaldo.AutoGenerateColumnsChanged
        If SavCol = 4 Then
            DGSaldo.Columns.Item("C11SalAnt").Visible = False
            DGSaldo.Columns.Item("C11DebEjr").Visible = False
            DGSaldo.Columns.Item("C11HabEjr").Visible = False
            DGSaldo.Columns.Item("C11PdoAnt").Visible = True
        Else
            DGSaldo.Columns.Item("C11SalAnt").Visible = True
            DGSaldo.Columns.Item("C11DebEjr").Visible = True
            DGSaldo.Columns.Item("C11HabEjr").Visible = True
            DGSaldo.Columns.Item("C11PdoAnt").Visible = False
        End If
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
