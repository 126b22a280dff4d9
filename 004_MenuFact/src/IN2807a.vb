' Queries a company's product stock records for a month end, filtered by agency, type and line,
' and shows them in a grid with cost totals in two currencies. FactIn2807a fills the filter
' fields, sets a default date and opens the form modally. The Enter button runs Valida_Todo, which
' builds a fresh ClInv28 filter object, fills it from the inputs and reads its Dt28 table into the
' grid before the totals are computed. Clicking certain stock columns hides this form while a
' detail form opens for that row's product.
Imports SaguFact

Public Class In2807a
    Private ww28 As ClInv28 = Nothing
    Private PrgTitulo As String = Me.Name & ": Consulta Historico de Productos "
    Private HayError As Boolean = False
    Private TxtError As String = ""
    Private wrkFecha As Date = Nothing
    Private wDia As Integer
    ''' <summary>
    ''' Cost totals in each currency, kept between Muestra_Saldo and the currency checkbox so
    ''' toggling needs no new sum.
    ''' </summary>
    Private wMonBs As Decimal = 0.0
    Private wMonUs As Decimal = 0.0
    ''' <summary>
    ''' Entry point. The date defaults to the end of the month before I00Hoy, e.g. 2024-03-17 plus
    ''' -17 days gives 2024-02-29.
    ''' </summary>
    Sub FactIn2807a(pAge As Integer, pTip As Integer)
        TxtAge.Text = pAge
        TxtTip.Text = pTip
        TxtLin.Text = ""
        wrkFecha = FacDTMem.ww00a.I00Hoy
        wDia = wrkFecha.Day
        wDia = wDia * (-1)
        ' Tomamos la Fecha de Ultimo Cierre
        ' Le sumamos el numero de Dias Negativo para tomar el Final del Mes Anterior
        ' Esto es necesario por si pasamos al nuevo mes y no se ha hecho el Cierre Contable aun
        ' Esto solo afecta temporalmente hasta que se haga el Cierre Contable
        wrkFecha = wrkFecha.AddDays(wDia)
        DateHasta.Value = wrkFecha
        Comun()
    End Sub
    ''' <summary>
    ''' The form opens only when the operator's level is below 3; otherwise the call returns without
    ''' showing anything.
    ''' </summary>
    Private Sub Comun()
        If SegSagu.Wp03a.P03aNIV < 3 Then
            Text = Me.Name & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ",  Nivel: " & SegSagu.Wp03a.P03aNIV.ToString
            LblTit.Text = FacDTMem.ww01a.I01Nom.Trim & vbCrLf & LblTit.Text
            ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' A new ClInv28 is built on every run, so no filter value carries over from an earlier search.
    ''' Each step runs only while HayError stays false, and Lee28 comes last so the read uses every
    ''' filter already set.
    ''' </summary>
    Private Sub Valida_Todo()
        HayError = False
        TxtError = ""
        ww28 = New ClInv28
        ww28.I28Cia = FacDTMem.ww01a.I01Cia
        If CB_Sit.Checked Then ww28.Solo_Activos = True
        If Not HayError Then Val_age()
        If Not HayError Then Val_Tip()
        If Not HayError Then Val_Lin()
        If Not HayError Then Val_Fecha()
        If Not HayError Then Lee28()
        Mostrar_Error()
    End Sub

    Private Sub Mostrar_Error()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, "Mensaje de Error",
                                 MessageBoxButtons.OK,
                                 MessageBoxIcon.Error)
            TxtError = ""
        End If
    End Sub

    ''' <summary>
    ''' An empty box leaves I28Age at 0. Otherwise the digit text converts implicitly to the number.
    ''' Val_Tip and Val_Lin below follow the same pattern.
    ''' </summary>
    Private Sub Val_age()
        ww28.I28Age = 0
        If TxtAge.Text.Length > 0 Then
            ww28.I28Age = TxtAge.Text
        Else
            TxtAge.Text = ""
        End If
    End Sub
    Private Sub Val_Tip()
        ww28.I28Tip = 0
        If TxtTip.Text.Length > 0 Then
            ww28.I28Tip = TxtTip.Text
        Else
            TxtTip.Text = ""
        End If
    End Sub
    Private Sub Val_Lin()
        ww28.I28Lin = 0
        If TxtLin.Text.Length > 0 Then
            ww28.I28Lin = TxtLin.Text
        Else
            TxtLin.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Moves the chosen date to the last day of its month and writes it back to the picker. For
    ''' example, 2024-03-17 plus -16 days gives 03-01, plus one month gives 04-01, and minus one day
    ''' gives 2024-03-31.
    ''' </summary>
    Private Sub Val_Fecha()
        wrkFecha = DateHasta.Value.Date
        '  Tomamos el ultimo dia del mes
        '  Para ello tomamos el numero de dia negativo
        wDia = wrkFecha.Day
        wDia = (wDia - 1) * (-1)
        wrkFecha = wrkFecha.AddDays(wDia)
        wrkFecha = wrkFecha.AddMonths(1)
        wrkFecha = wrkFecha.AddDays(-1)
        DateHasta.Value = wrkFecha
        ' Passed to ClInv28 as ISO text.
        ww28.I28FinMes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
    End Sub
    Private Sub Validar_Status_Ages()

    End Sub
    ''' <summary>
    ''' Grid columns are predefined, so AutoGenerateColumns is off. The four cost columns are hidden
    ''' for operators at level 3 or above.
    ''' </summary>
    Private Sub Lee28()
        Cursor = Cursors.WaitCursor
        ww28.LeeReg28_Existencia()
        DgInv28.AutoGenerateColumns = False
        DgInv28.DataSource = ww28.Dt28
        If Not SegSagu.Wp03a.P03aNIV < 3 Then
            I28Prm.Visible = False
            I28PrmD.Visible = False
            I28CosPrBs.Visible = False
            I28CosPrUs.Visible = False
        End If
        LblCanReg.Text = "Registros: " & ww28.Dt28.Rows.Count
        Muestra_Saldo()
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Accepts only digits and Backspace in the three filter boxes, so the implicit conversions in
    ''' the Val_ methods receive numeric text.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAge.KeyPress, TxtLin.KeyPress, TxtTip.KeyPress
        Dim caracter As Char = e.KeyChar
        ' Verificar si la tecla pulsada no es un digito
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' This form stays hidden until the detail form's call returns.
    ''' </summary>
    Private Sub Ver_In2806a(pCia As Integer, pTip As Integer, pCod As Integer, pPrv As Integer, pAge As Integer)
        Me.Visible = False
        Dim oPrg2806a As New In2806a
        oPrg2806a.FactIn2806a_Prd(pCia, pTip, pCod, pPrv, pAge)
        Me.Visible = True
    End Sub
    Private Sub Ver_In3406a(pAge As Integer, pTip As Integer, pCod As Integer, pPrv As Integer)
        Me.Visible = False
        Dim Sql As String = ""
        Dim wDesde As String = ww28.I28FinMes
        Dim oPrg3406a As New In3406a
        oPrg3406a.PrgIN3406a(pTip, pCod, pPrv, " ", pAge, "", "")
        Me.Visible = True
    End Sub
    Private Sub Ver_In3406b(pAge As Integer, ptip As Integer, pcod As Integer, pPrv As Integer)
        Me.Visible = False
        Dim Sql As String = ""
        Dim wDesde As String = ww28.I28FinMes
        Dim oPrg3406b As New In3406b
        oPrg3406b.PrgIn3406b(pAge, ptip, pcod, pPrv, Sql, wDesde)
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' Shows either the Bs columns or the Us columns, never both, and swaps the total label to
    ''' match.
    ''' </summary>
    Private Sub CBMoney_CheckStateChanged(sender As Object, e As EventArgs) Handles CBMoney.CheckStateChanged
        If CBMoney.Checked Then
            DgInv28.Columns.Item("I28Prm").Visible = False
            DgInv28.Columns.Item("I28CosPrBs").Visible = False
            DgInv28.Columns.Item("I28PrmD").Visible = True
            DgInv28.Columns.Item("I28CosPrUs").Visible = True
            LblTotCosto.Text = Format(wMonUs, "N2")
        Else
            DgInv28.Columns.Item("I28Prm").Visible = True
            DgInv28.Columns.Item("I28CosPrBs").Visible = True
            DgInv28.Columns.Item("I28PrmD").Visible = False
            DgInv28.Columns.Item("I28CosPrUs").Visible = False
            LblTotCosto.Text = Format(wMonBs, "N2")
        End If
    End Sub
    ''' <summary>
    ''' Compute over zero rows would yield DBNull. The row check keeps both totals at 0 for an empty
    ''' result.
    ''' </summary>
    Private Sub Muestra_Saldo()
        wMonBs = 0.0
        wMonUs = 0.0
        If ww28.Dt28.Rows.Count > 0 Then
            wMonBs = ww28.Dt28.Compute("Sum(I28CosPrBs)", "")
            wMonUs = ww28.Dt28.Compute("Sum(I28CosPrUs)", "")
        End If
        If Not CBMoney.Checked Then
            LblTotCosto.Text = Format(wMonBs, "N2")
        Else
            LblTotCosto.Text = Format(wMonUs, "N2")
        End If
    End Sub

    ''' <summary>
    ''' Header clicks have a negative index and are ignored. Column names are compared in upper
    ''' case. Product keys come from the current row's I21 and I28Age cells. The stock columns open
    ''' In2806a, CE1 or CE2 open In3406a, and CE4 or CE5 open In3406b.
    ''' </summary>
    Private Sub DgInv28_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv28.CellClick
        If DgInv28.RowCount < 1 Then Exit Sub
        Dim wRow As Integer = e.RowIndex
        Dim wCol As Integer = e.ColumnIndex
        If wRow < 0 Then Exit Sub
        If wCol < 0 Then Exit Sub
        Dim TxtColName As String = DgInv28.Columns(wCol).Name.Trim.ToUpper
        If Not DgInv28.CurrentRow.Index < 0 Then
            Dim wtip As Integer = DgInv28.CurrentRow.Cells("I21TIP").Value
            Dim wcod As Integer = DgInv28.CurrentRow.Cells("I21COD").Value
            Dim wprv As Integer = DgInv28.CurrentRow.Cells("I21PRV").Value
            Dim wage As Integer = DgInv28.CurrentRow.Cells("I28Age").Value
            If TxtColName = "I28EXIINI" Or TxtColName = "I28EXISAL" Then
                Ver_In2806a(ww28.I28Cia, wtip, wcod, wprv, wage)
            ElseIf TxtColName = "I28CE1" Or TxtColName = "I28CE2" Then
                Ver_In3406a(wage, wtip, wcod, wprv)
            ElseIf TxtColName = "I28CE4" Or TxtColName = "I28CE5" Then
                Ver_In3406b(wage, wtip, wcod, wprv)
            Else
            End If
        Else
        End If
    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
