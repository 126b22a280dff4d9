' Builds an income statement split by cost center and shows it in a grid that can be printed or
' exported to Excel. It reads debit-minus-credit sums per account and cost center for an exercise
' and period range, moves some cost centers onto others, keeps only the cost centers with
' movements, and lays out one amount/ratio column pair per cost center plus a line-total pair.
' Subtotal rows are inserted per account level, and a final profit-or-loss row closes the table.
' BalanceCh1135a runs the steps in a fixed order because each step reads shared fields the
' previous one filled: DTSal1, the w05 arrays, w05CanItm and the DTSal2 column layout. Ratios
' divide each amount by the sign-inverted total of the accounts whose first level is 4.
Imports HsUtil
Imports SaguComun

Public Class Ch1135a
    Dim PrgTitulo As String = "Estado de Resultado por Centro de Costo"
    Dim TxtError As String, AreaRetorno As String
    Dim HayError As Boolean, HayNulo As Boolean
    Dim DTCdC As DataTable               '-- Centro de Costo
    Dim DTCta2 As DataTable              '-- Tabla de Cuenta
    Dim DTSal1 As DataTable              '-- Con11Sal (Saldos x Cuenta por mes )
    Dim DTSal2 As New DataTable("BalanceCdC") '-- Saldos x Cta (Detalle y Consolidado)
    Dim RowS2 As DataRow                 '-- Saldo x Cuenta (Detalle y Consolidado)
    Dim SavEjr As Integer = 0, SavPdoD As Integer = 0, SavPdoH As Integer = 0
    Dim SavNivel As Integer = 0                    '-- Tome los datos del DG de Niveles
    Dim SavTotUti As Decimal = 0                   '-- Salva el Total de Utlidad
    ''' <summary>
    ''' The first index is the account level 0–3, chosen through S1. The second is the cost-center
    ''' slot, with the line total at w05CanItm - 1. SumaMontos rolls each level into the level above
    ''' when its subtotal row is written.
    ''' </summary>
    Dim SavMon(,) As Decimal                       '-- Guarda Montos
    ''' <summary>
    ''' Current subtotal level, shared by ArmaDtSal2a, ArmaDtSal2c and SumaMontos.
    ''' </summary>
    Dim S1 As Integer = 0
    Dim w05Cdc() As String                         '-- Arreglo de Centro de Costo
    Dim w05Nv1() As Integer                        '-- Arreglo de Auxiliar Nivel 1
    Dim w05Nom() As String                         '-- Arreglo de Nombre de Centro de Costo
    ''' <summary>
    ''' Number of used cost centers plus one, so w05CanItm - 1 is the index of the total slot in the
    ''' w05 arrays and SavMon.
    ''' </summary>
    Dim w05CanItm As Integer
    Dim w03Ct1 As Integer = 0                      '-- Cuenta  nivel 1
    Dim w03Ct2 As Integer = 0                      '-- Cuenta  nivel 2
    Dim w03Ct3 As Integer = 0                      '-- Cuenta  nivel 3
    Dim w11Cdc As String = "  "                       '-- Centro Costo en proceso
    Dim w11Nv1 As Integer = 0                      '-- Auxiliar Nivel 1
    Dim w11Nv2 As Integer = 0                      '-- Auxiliar Nivel 2
    Dim w12Cdc As String = "  "                       '-- Centro Costo en proceso
    Dim w12Nv1 As Integer = 0                      '-- Auxiliar Nivel 1
    Dim w12Nv2 As Integer = 0                      '-- Auxiliar Nivel 2
    ''' <summary>
    ''' NumroNv1 is the cost-center slot found by ArmaDtSal2b. NumroNv2 is the matching DTSal2
    ''' column index, slot * 2 + 2.
    ''' </summary>
    Dim NumroNv1 As Integer = 0                    '-- Numero de Nivel 1
    Dim NumroNv2 As Integer = 0                    '-- Numero de Nivel 2
    Dim PdoD As String, PdoH As String
    Dim strTabla As String, strCampos As String
    Dim strFiltro As String, strOrden As String, Valores As String
    ''' <summary>
    ''' The trailing spaces let the names be joined directly to a table alias in UbicaDatos.
    ''' </summary>
    Dim Con03c As String = "Con03 ", Con11s As String = "Con11Sal "

    ''' <summary>
    ''' Entry point. It loads and reshapes the data, shows the form modally and returns "Ok" once
    ''' the dialog closes.
    ''' </summary>
    Public Function BalanceCh1135a(pEjr As Integer, pPdoD As Integer, PPdoH As Integer, pNivBal As String, pDtCdC As DataTable,
                                   pDtCta2 As DataTable) As String
        Me.Text = Me.Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        ' When the engine code is 3, both table names are qualified with the prefix from
        ' SegSagu.Wp01a.P01LConD.
        If Conex.parCualMotor = 3 Then
            Con03c = SegSagu.Wp01a.P01LConD.Trim & "." & Con03c
            Con11s = SegSagu.Wp01a.P01LConD.Trim & "." & Con11s
        End If
        ' pNivBal is a String that is converted implicitly to Integer here, so a non-numeric value
        ' raises an exception.
        SavEjr = pEjr : SavPdoD = pPdoD : SavPdoH = PPdoH : SavNivel = pNivBal       '-- Tome los datos del DG de Niveles
        LblTit.Text = PrgTitulo & vbCrLf & ConDTMem.wCon01c.C01Nom.Trim
        '-- Me debe llegar uno DT ya este con los datos de la cuenta y los monots de Saldo Inicial, Debito, Credito y Final del Mes seleccionados
        PdoD = SavPdoD.ToString : If PdoD.Length < 2 Then PdoD = "0" & PdoD
        PdoH = SavPdoH.ToString : If PdoH.Length < 2 Then PdoH = "0" & PdoH
        LblEyP.Text = "Ejercicio: " & SavEjr.ToString & ", Periodo: " & PdoD & " al " & PdoH
        DTCdC = pDtCdC : DTCta2 = pDtCta2
        ' The order matters: remapping and marking read DTSal1, CreaDtSal2 needs w05CanItm, and
        ' ArmaDtSal2a needs the columns and the arrays.
        UbicaDatos()
        ConvierteC1enP1a()
        OrdenaPorCdC()
        CreaDtSal2()
        ArmaDtSal2a()
        Me.ShowDialog()
        AreaRetorno = "Ok"
        Return AreaRetorno
    End Function

    ''' <summary>
    ''' Loads DTSal1 with one row per account and cost-center key, where C11Monto is the sum of
    ''' debit minus credit over the selected periods.
    ''' </summary>
    Private Sub UbicaDatos()
        strTabla = Con03c & "a " &
            "Inner Join " & Con11s & "b " &
            "on C11Cia = " & ConDTMem.wCon01c.C01Cia & " and C11Ct1 = C03Ct1 and C11Ct2 = C03Ct2 and C11Ct3 = C03Ct3 and C11Ct4 = C03Ct4 "
        strCampos = "C03Ordt, C03CtaE, Trim(C03Nom) as C03Nom, C03Ct1, C03Ct2, C03Ct3, C03Ct4, 
                     C11Cdc, C11Nv1, C11Nv2, sum(C11Deb-C11Hab) as C11Monto"
        ' Keeps only accounts with a non-blank C03Ordt whose c03Flg equals the requested level,
        ' and only balances with a level-1 auxiliary.
        strFiltro = "C03CIA = " & ConDTMem.wCon01c.C01Cta & " and C03Ordt <> ' ' and c03Flg = " & SavNivel &
            " and C11Ejr = " & SavEjr & " and C11Pdo >= " & SavPdoD & " and C11Pdo <= " & SavPdoH & " and C11Nv1 > 0"
        strOrden = "Group by C03Ordt, C03CtaE, C03Nom, C03Ct1, C03Ct2, C03Ct3, C03Ct4, C11Cdc, C11Nv1, C11Nv2"
        '-- No tengo nivel 4
        If SavNivel <= 3 Then
            strTabla = strTabla.Replace("and C11Ct4 = C03Ct4 ", "")
            strCampos = strCampos.Replace(", C11Ct4", "")
            strOrden = strOrden.Replace(", C11Ct4", "")
        End If
        DTSal1 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        Dim fIndex As Integer = DTSal1.Rows.Count   '-- Datos traidos de {Con11Sal, Con03} 
        ' An empty result shows an error and sets HayError. The remaining steps still run on the
        ' empty table.
        If fIndex <= 0 Then
            TxtError = "No hay Cuentas MARCADAS o Parametrizadas para la empresa seleccionada "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Reassigns cost-center keys in DTSal1 to target keys defined in DTCdC. Select returns the
    ''' table's own rows, so the writes below change DTSal1 directly.
    ''' </summary>
    Private Sub ConvierteC1enP1a()
        '-- Busca los Centros de Costo del tipo C
        Dim pFiltro As String = "C11Cdc < 'P '"
        Dim pOrden As String = "C11Cdc, C11Nv1, C11Nv2"
        Dim rowsS2() As DataRow = DTSal1.Select(pFiltro, pOrden)
        w11Cdc = " " : w11Nv1 = 0 : w11Nv2 = 0
        Dim iQ As Integer = rowsS2.GetUpperBound(0)
        For k1 As Integer = 0 To iQ
            '-- Busca quien lo tiene marcado T=Total, O=Operativo
            If w11Cdc <> rowsS2(k1).Item("C11Cdc") Or w11Nv1 <> rowsS2(k1).Item("C11Nv1") Or w11Nv2 <> rowsS2(k1).Item("C11Nv2") Then
                w11Cdc = rowsS2(k1).Item("C11Cdc")
                w11Nv1 = rowsS2(k1).Item("C11Nv1")
                w11Nv2 = rowsS2(k1).Item("C11Nv2")
                ConvierteC1enP1b()
            End If
            rowsS2(k1).Item("C11Cdc") = w12Cdc
            rowsS2(k1).Item("C11Nv1") = w12Nv1
            rowsS2(k1).Item("C11Nv2") = w12Nv2
            DTCdC.AcceptChanges()
        Next
    End Sub

    ''' <summary>
    ''' Sets w12Cdc/w12Nv1 to the C05CdcW/C05Nv1W target for the key in w11. With no match the key
    ''' keeps its own Cdc and Nv1. Nv2 always becomes 0.
    ''' </summary>
    Private Sub ConvierteC1enP1b()
        Dim pFiltro As String = "C05Cdc = '" & w11Cdc & "' and C05Nv1 = " & w11Nv1 & " and C05Nv2 = " & w11Nv2
        Dim Pordena As String = "C05Cdc, C05Nv1, C05Nv2"
        Dim rowsAD() As DataRow = DTCdC.Select(pFiltro)
        w12Cdc = w11Cdc : w12Nv1 = w11Nv1 : w12Nv2 = 0
        '-- Busco el Nivel 2
        Dim iQ As Integer = rowsAD.GetUpperBound(0)
        ' If several DTCdC rows match, the last one wins.
        For k1 As Integer = 0 To iQ
            w12Cdc = rowsAD(k1).Item("C05CdcW")
            w12Nv1 = rowsAD(k1).Item("C05Nv1W")
            w12Nv2 = 0
        Next
    End Sub

    ''' <summary>
    ''' Marks, once per distinct key, the DTCdC entries that have balances, then drops the unmarked
    ''' ones.
    ''' </summary>
    Private Sub OrdenaPorCdC()
        Dim k1 As Integer, pFtro As String = "C11Nv1 > 0", pOrden As String = "C11Cdc, C11Nv1, C11Nv2"
        Dim rowsS1() As DataRow = DTSal1.Select(pFtro, pOrden)
        w11Cdc = " " : w11Nv1 = 0 : w11Nv2 = 0
        Dim iQ As Integer = rowsS1.GetUpperBound(0)
        For k1 = 0 To iQ
            w12Cdc = rowsS1(k1).Item("C11Cdc")
            w12Nv1 = rowsS1(k1).Item("C11Nv1")
            w12Nv2 = rowsS1(k1).Item("C11Nv2")
            If w12Cdc = w11Cdc And w12Nv1 = w11Nv1 And w12Nv2 = w11Nv2 Then Continue For
            w11Cdc = w12Cdc
            w11Nv1 = w12Nv1
            w11Nv2 = w12Nv2
            MarcaCdCUsados()
        Next
        EliminaCdCsinUso()
    End Sub

    ''' <summary>
    ''' Matches on Nv2 = 0 regardless of the balance's Nv2, so the level-1 entry of the cost center
    ''' is marked.
    ''' </summary>
    Private Sub MarcaCdCUsados()
        Dim pFiltro As String = "C05Cdc = '" & w11Cdc & "' and C05Nv1 = " & w11Nv1 & " and C05Nv2=0"
        Dim Pordena As String = "C05Cdc, C05Nv1, C05Nv2"
        Dim rowsAD() As DataRow = DTCdC.Select(pFiltro)
        Dim iQ As Integer = rowsAD.GetUpperBound(0)
        For k1 As Integer = 0 To iQ
            rowsAD(k1).Item("C05Uso") = "U"
            DTCdC.AcceptChanges()
        Next
    End Sub

    ''' <summary>
    ''' Deletes the cost centers without balances, then copies the survivors into the parallel w05
    ''' arrays and adds a final total slot.
    ''' </summary>
    Private Sub EliminaCdCsinUso()
        Dim k1 As Integer = 0
        For Each FilaDT As DataRow In DTCdC.Rows
            ' Delete on an accepted row only flags it, so the positional index k1 stays aligned
            ' with the enumeration. AcceptChanges then removes the flagged rows.
            If FilaDT("C05Uso") <> "U" Then DTCdC.Rows(k1).Delete()
            k1 += 1
        Next
        DTCdC.AcceptChanges()
        '-- Guarda los centros de costo en un Arreglo 
        '   previo el borrado de los que no tienen movimientos, para poder reporsar los registros del Dt por periodo contable
        w05CanItm = DTCdC.Rows.Count + 1 : ReDim Me.w05Cdc(w05CanItm), Me.w05Nv1(w05CanItm), Me.w05Nom(w05CanItm)
        k1 = 0
        For Each FilaDT As DataRow In DTCdC.Rows
            w05Cdc(k1) = FilaDT("C05Cdc") : w05Nv1(k1) = FilaDT("C05Nv1") : w05Nom(k1) = FilaDT("C05Nom").trim()
            Dim strMsje As String = "Item:" & k1.ToString & ", " & w05Cdc(k1) & ", " & w05Nv1(k1).ToString & ", " & w05Nom(k1)
            k1 += 1
        Next
        ' The blank code and Nv1 = 0 never match a balance row, because all balance rows have Nv1
        ' > 0.
        w05Cdc(k1) = "  " : w05Nv1(k1) = 0 : w05Nom(k1) = "Total Cuenta"
    End Sub

    ''' <summary>
    ''' Defines the columns: account code, name, a D2Nv amount / D2Nr ratio pair per cost center,
    ''' then the line total and its ratio.
    ''' </summary>
    Private Sub CreaDtSal2()
        Dim k1 As Integer = 0, Nv As String = "", Nr As String = ""
        With DTSal2
            .Columns.Add("C03CtaE", Type.GetType("System.String"))
            .Columns.Add("C03Nom", Type.GetType("System.String"))
        End With
        ' Runs w05CanItm - 1 times. With w05CanItm = 4 it adds pairs 01–03 at columns 2–7, and
        ' C11TotCta lands at column 8 = (4 - 1) * 2 + 2.
        While True
            If w05CanItm - 2 < k1 Then Exit While
            k1 += 1 : Nv = k1.ToString : If k1 < 9 Then Nv = "0" & Nv
            Nr = "D2Nv" & Nv
            With DTSal2
                .Columns.Add(Nr, Type.GetType("System.Decimal", True))
            End With
            Nr = "D2Nr" & Nv
            With DTSal2
                .Columns.Add(Nr, Type.GetType("System.Decimal", True))
            End With
        End While
        '-- Columnas para el total de la linea y el Ratio
        With DTSal2
            .Columns.Add("C11TotCta", Type.GetType("System.Decimal", True))
            .Columns.Add("C11RatCta", Type.GetType("System.Decimal", True))
        End With
    End Sub

    ''' <summary>
    ''' Walks the balances in report order and fills one detail row per account, inserting subtotal
    ''' rows whenever the account code changes.
    ''' </summary>
    Private Sub ArmaDtSal2a()
        Dim CtaEs As String = "", FtroS As String, OrdeS As String, Tmonto As Decimal, Tsaldo As Decimal, k2 As Integer
        FtroS = "C11Nv1 > 0" : OrdeS = "C03Ordt, C03CtaE, C11Cdc, C11Nv1"
        Dim rowsS2() As DataRow = DTSal1.Select(FtroS, OrdeS)                   '-- Datos del Edo de Resultado
        w11Cdc = " " : w11Nv1 = 0
        LimpiaMontos()
        Dim iQ As Integer = rowsS2.GetUpperBound(0)
        For k1 As Integer = 0 To iQ
            If CtaEs = "" Then                                                  '-- Primer Dato, solo asigna la Primera llave
                RowS2 = DTSal2.NewRow
            Else                                                                '-- Sigue llenando
                ' On a new account the previous row is stored first. At this point w03Ct1..3 still
                ' hold the previous account, so its groups are closed and labelled.
                If CtaEs <> rowsS2(k1).Item("C03CtaE") Then
                    DTSal2.Rows.Add(RowS2) : DTSal2.AcceptChanges()
                    ' The third level is closed only for four-level reports, when any of the first
                    ' three segments changes.
                    If SavNivel > 3 Then
                        If w03Ct1 <> rowsS2(k1).Item("C03Ct1") Or w03Ct2 <> rowsS2(k1).Item("C03Ct2") Or w03Ct3 <> rowsS2(k1).Item("C03Ct3") Then
                            S1 = 3 : ArmaDtSal2c()
                        End If
                    End If
                    If w03Ct1 <> rowsS2(k1).Item("C03Ct1") Or w03Ct2 <> rowsS2(k1).Item("C03Ct2") Then
                        S1 = 2 : ArmaDtSal2c()
                        ' A change in the first segment closes level 2 and then level 1, from the
                        ' lowest level up, so each subtotal rolls into the one above.
                        If w03Ct1 <> rowsS2(k1).Item("C03Ct1") Then S1 = 1 : ArmaDtSal2c()
                    End If
                    RowS2 = DTSal2.NewRow
                End If
            End If
            CtaEs = rowsS2(k1).Item("C03CtaE")
            w03Ct1 = rowsS2(k1).Item("C03Ct1") : w03Ct2 = rowsS2(k1).Item("C03Ct2") : w03Ct3 = rowsS2(k1).Item("C03Ct3")
            RowS2(0) = rowsS2(k1).Item("C03CtaE").trim() : RowS2(1) = rowsS2(k1).Item("C03Nom").trim()
            w11Cdc = rowsS2(k1).Item("C11Cdc") : w11Nv1 = rowsS2(k1).Item("C11Nv1")
            Tmonto = rowsS2(k1).Item("C11Monto")
            '-- Grabo el valor en el CdC del DataGrid, y en el Total del Item para re-calcularlo por si hay cambios
            ArmaDtSal2b()
            ' Detail amounts accumulate at level SavNivel - 1. The amount is added to the center's
            ' column and to SavMon.
            S1 = SavNivel - 1 : NumroNv2 = NumroNv1 * 2 + 2                                           '-- CdC
            HayNulo = IsDBNull(RowS2(NumroNv2)) : If HayNulo Then Tsaldo = 0 Else Tsaldo = RowS2(NumroNv2)
            RowS2(NumroNv2) = Tsaldo + Tmonto : RowS2(NumroNv2 + 1) = 0          '-- Ratio
            SavMon(S1, NumroNv1) = SavMon(S1, NumroNv1) + Tmonto
            ' The same amount also goes into the line-total column and the total slot of SavMon.
            NumroNv2 = (w05CanItm - 1) * 2 + 2                                                        '-- Total
            HayNulo = IsDBNull(RowS2(NumroNv2)) : If HayNulo Then Tsaldo = 0 Else Tsaldo = RowS2(NumroNv2)
            RowS2(NumroNv2) = Tsaldo + Tmonto : RowS2(NumroNv2 + 1) = 0          '-- Ratio
            SavMon(S1, w05CanItm - 1) = SavMon(S1, w05CanItm - 1) + Tmonto
        Next
        ' Stores the last detail row. The loop below then closes every open level down to 0, which
        ' produces the "T." profit-or-loss row.
        If RowS2 IsNot Nothing Then DTSal2.Rows.Add(RowS2) : DTSal2.AcceptChanges()
        For k2 = SavNivel - 1 To 0 Step -1
            S1 = k2
            ArmaDtSal2c()
        Next
        '-- Calcula el porcentaje de cada linea y actualiza el DataGridView
        CalcularPorcentaje()
        Dim CanReg As Integer = DTSal2.Rows.Count : TxtCanReg.Text = CanReg
        DarFormatoAlDg()
    End Sub

    ''' <summary>
    ''' Finds the slot of the current cost center by linear search. If nothing matches, NumroNv1
    ''' stays 0 and the amount goes to the first center's column.
    ''' </summary>
    Private Sub ArmaDtSal2b()
        NumroNv1 = 0
        For k5 As Integer = 0 To w05CanItm
            If w11Cdc = w05Cdc(k5) And w11Nv1 = w05Nv1(k5) Then NumroNv1 = k5 : Exit For
        Next
    End Sub

    ''' <summary>
    ''' Writes a subtotal row for level S1 from SavMon, then rolls that level upward. Ratio columns
    ''' are left null here and set to 0 later by CalcularPorcentaje.
    ''' </summary>
    Private Sub ArmaDtSal2c()
        Dim NivS0 As String = "  ", RotuloS0 As String = " ", RotuloSN As String = " "
        If S1 = 0 Then
            RotuloS0 = "T." : RotuloSN = "UTILIDAD O PERDIDA DEL EJERCICIO/PERIODO"
        Else
            Select Case S1
                Case 1
                    RotuloS0 = w03Ct1.ToString & "."
                    NivS0 = "C03Ct1=" & w03Ct1 & " and C03Ct2=0"
                Case 2
                    RotuloS0 = w03Ct1.ToString & "." & w03Ct2.ToString & "."
                    NivS0 = "C03Ct1=" & w03Ct1 & " and C03Ct2=" & w03Ct2 & " and C03Ct3=0"
                Case Else
                    ' Example: segments 4, 1 and 5 give the label "4.1.05".
                    Dim Cta3 As String = w03Ct3.ToString : If w03Ct3 < 10 Then Cta3 = "0" & w03Ct3.ToString
                    RotuloS0 = w03Ct1.ToString & "." & w03Ct2.ToString & "." & Cta3
                    NivS0 = "C03Ct1=" & w03Ct1 & " and C03Ct2=" & w03Ct2 & " and C03Ct3=" & w03Ct3 & " and C03Ct4=0"
            End Select
            Dim RowsF() As DataRow = DTCta2.Select(NivS0)
            NumroNv1 = 0
            Dim xQ As Integer = RowsF.GetUpperBound(0)
            ' The name comes from the last DTCta2 row matching the group. With no match the name
            ' stays blank.
            For xIdx As Integer = 0 To xQ
                Dim pCt1 As String = RowsF(xIdx).Item("C03Ct1")
                Dim pCt2 As String = RowsF(xIdx).Item("C03Ct2")
                Dim pCt3 As String = RowsF(xIdx).Item("C03Ct3")
                RotuloSN = RowsF(xIdx).Item("C03Nom").trim
            Next
        End If
        RowS2 = DTSal2.NewRow : RowS2(0) = RotuloS0 : RowS2(1) = RotuloSN
        For k2 = 0 To w05CanItm - 1
            RowS2(k2 * 2 + 2) = Me.SavMon(S1, k2)
            ' The loop ends on the total slot, so SavTotUti keeps the level-1 line total of the
            ' group whose first segment is 4.
            If S1 = 1 And w03Ct1 = 4 Then SavTotUti = Me.SavMon(S1, k2)
        Next
        SumaMontos()
        DTSal2.Rows.Add(RowS2) : DTSal2.AcceptChanges()
    End Sub

    Private Sub LimpiaMontos()
        ' The first dimension runs 0–3, which covers four account levels.
        ReDim SavMon(3, w05CanItm)
        For r1 As Integer = 0 To 2
            For r2 As Integer = 0 To w05CanItm
                SavMon(r1, r2) = 0
            Next
        Next
    End Sub

    ''' <summary>
    ''' Adds level S1 into S1 - 1 and zeroes S1, so the next group of that level starts from 0.
    ''' Level 0 is only zeroed.
    ''' </summary>
    Private Sub SumaMontos()
        For r2 As Integer = 0 To w05CanItm
            If S1 > 0 Then SavMon(S1 - 1, r2) = SavMon(S1 - 1, r2) + SavMon(S1, r2)
            SavMon(S1, r2) = 0
        Next
    End Sub

    ''' <summary>
    ''' Replaces nulls with 0, then, when the group-4 total is not 0, stores each amount divided by
    ''' that total in the ratio column next to it.
    ''' </summary>
    Private Sub CalcularPorcentaje()
        SavTotUti *= -1                         '-- Por ser una Cta. de Resultado llega Signo Invertido
        Dim CanCol As Integer = DTSal2.Columns.Count, iCol As Integer, RatC As Decimal, txCta As String, RatX As String
        For Each row As Object In DTSal2.Rows
            For k1 = 0 To CanCol - 1
                HayNulo = IsDBNull(row(k1)) : If HayNulo Then row(k1) = 0
            Next
            DTSal2.AcceptChanges()
            If SavTotUti <> 0 Then
                txCta = row(0)
                ' This includes the total column. Example: total -1000 becomes 1000, and a "4" row
                ' amount of -250 flips to 250, giving "0.2500".
                For k3 = 0 To w05CanItm - 1
                    iCol = k3 * 2 + 2 : RatC = row(iCol)
                    If RatC <> 0 Then
                        ' Rows whose label starts with "4", including its subtotals, are flipped
                        ' to the same sign as the divisor.
                        If txCta.Substring(0, 1) = "4" Then RatC *= -1
                        RatC /= SavTotUti
                    End If
                    RatX = RatC.ToString("N4") : row(iCol + 1) = RatX
                Next
            End If
            DTSal2.AcceptChanges()
        Next
    End Sub

    ''' <summary>
    ''' Binds the grid. Amount columns get the cost-center name as header and N2 format, and the
    ''' ratio columns get "%".
    ''' </summary>
    Private Sub DarFormatoAlDg()
        DGSaldo.DataSource = DTSal2
        DGSaldo.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DGSaldo.Columns(0).HeaderText = "Cuenta" : DGSaldo.Columns(0).Width = 60
        DGSaldo.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DGSaldo.Columns(1).HeaderText = "Nombre de Cuenta" : DGSaldo.Columns(1).Width = 300
        Dim ixc As Integer
        ' Also covers the total slot, whose header is "Total Cuenta".
        For ix = 0 To w05CanItm - 1
            ixc = ix * 2 + 2
            DGSaldo.Columns(ixc).Width = 120
            DGSaldo.Columns(ixc).HeaderText = w05Nom(ix)
            DGSaldo.Columns(ixc).HeaderCell.Style.Font = New Font("Arial", 6)
            DGSaldo.Columns(ixc).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            DGSaldo.Columns(ixc).DefaultCellStyle.Format = "N2"
            DGSaldo.Columns(ixc).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DGSaldo.Columns(ixc).DefaultCellStyle.Font = New Font("Arial", 10)
            DGSaldo.Columns(ixc + 1).Width = 50
            DGSaldo.Columns(ixc + 1).HeaderText = "%"
            DGSaldo.Columns(ixc + 1).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            DGSaldo.Columns(ixc + 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Next
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim DGP As New PrintDGV
        DGP.Print_DataGridView(DGSaldo, PrgTitulo)
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Dim nombre As String = "EdoResultado" : Me.Cursor = Cursors.WaitCursor
        ' For example, level 3, company 5 and periods 1 to 6 give a name starting
        ' "EdoResultado3_Cia5_" and ending "_Pdo01al06".
        nombre = nombre & SavNivel & "_Cia" & ConDTMem.wCon01c.C01Cia.ToString & "_Ejr" & SavEjr.ToString & "_Pdo" & PdoD & "al" & PdoH
        DgToExcel.HojaDeExcel(Me.Name, DGSaldo, nombre) : Me.Cursor = Cursors.Default
    End Sub
End Class
