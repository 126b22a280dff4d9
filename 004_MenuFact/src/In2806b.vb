''' <summary>
''' Shows a modal query of a product's sales history over three yearly windows, filtered by company,
''' division, line, sub-line and supplier. FactIn2806b checks the operator level, seeds the filters
''' and a default date range, then opens the form. The search button runs ValidarDatos, a chain of
''' checks that stops at the first error and fills the shared Sav and Ejr fields. Lee_datos then
''' passes those fields to ClInv28 and binds its table after Lee_datos_Completar has reworked each
''' row. The column checkboxes only act once a search has created ww28a, and a row's button opens
''' the product's detail form.
''' </summary>
Public Class In2806b
    Private PrgTitulo As String = Me.Name + ": Consulta Historico de Ventas x Producto"
    Private FechaPc As Date
    Private ww28a As ClInv28 = Nothing

    ''' <summary>
    ''' Filter keys shared by the validators, Lee_datos and the Excel title; a row click in the grid
    ''' overwrites them with that row's keys.
    ''' </summary>
    Private SavCia As Integer
    Private SavTip As Integer
    Private SavCod As Integer
    Private SavPrv As Integer
    Private SavLin As Integer
    Private SavSln As Integer

    ''' <summary>
    ''' Start and end of the three windows as yyyy-MM-dd text: window 1 is the chosen range, windows
    ''' 2 and 3 are the same range moved back one and two years.
    ''' </summary>
    Private Ejr1Des As String
    Private Ejr1Has As String
    Private Ejr2Des As String
    Private Ejr2Has As String
    Private Ejr3Des As String
    Private Ejr3Has As String
    Private wrkFehEj1 As String
    Private wrkFehEj2 As String
    Private wrkFehEj3 As String
    ''' <summary>
    ''' Whole months in window 1, counted inclusively; used to turn the summed average column into a
    ''' monthly figure.
    ''' </summary>
    Private wrkMeses As Decimal
    Private wrkFechaD As Date
    Private wrkFechaH As Date

    ''' <summary>
    ''' Set by any validator that fails; every validator that sets it also sets TxtError, so
    ''' Mostrar_Error always has text to show.
    ''' </summary>
    Private HayError As Boolean = False
    Private SinData As Boolean = True
    Private TxtError As String

    Private wResp As System.Windows.Forms.DialogResult
    '====================================================================================================
    Public Sub FactIn2806b()
        ' Operators at level 3 or higher get no form at all, since the method returns before
        ' ShowDialog.
        If SaguFact.SegSagu.Wp03a.P03aNIV >= 3 Then
            Exit Sub
        Else
            Me.Text = Me.Text + ", Operador: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        End If

        LblTit.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim + vbNewLine + LblTit.Text

        SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        SavTip = SaguFact.FacDTMem.wwD01.D01Nro

        SavPrv = 0
        SavLin = 0
        SavSln = 0

        FechaPc = SaguFact.FacDTMem.ww00a.I00Hoy

        TxtDiv.Text = SavTip

        LblI11nam.Text = ""
        LblI12Nam.Text = ""
        LblPrvNam.Text = ""

        Dim wDesde As Date
        Dim wHasta As Date
        ' Default range starts on day 1 of month I01Pmm of this year and ends on the last day of
        ' the previous month, since the first day of this month minus one day is that day.
        wDesde = DateSerial(Now.Year, SaguFact.FacDTMem.ww01a.I01Pmm, 1)
        wHasta = DateSerial(Now.Year, Now.Month, 1)
        wHasta = wHasta.AddDays(-1)

        ' Example: with I01Pmm = 10 and today in month 3 of year Y, the end falls in month 2 of Y
        ' and the start in month 10 of Y. That start comes after the end, so it moves back to
        ' month 10 of Y-1.
        If wHasta < wDesde Then
            wDesde = wDesde.AddYears(-1)

        End If

        DateDesde.Value = wDesde
        DateHasta.Value = wHasta

        MyBase.ShowDialog()

    End Sub
    '====================================================================================================
    Private Sub ValidarDatos()
        Me.Cursor = Cursors.WaitCursor
        HayError = False
        ' Order matters: ValidaFiltro reads SavLin and SavPrv set by ValidaLin and ValidaPrv, and
        ' Lee_datos needs the Ejr strings built by ValidaFeh. Each step runs only while no earlier
        ' step has failed.
        If HayError = False Then Val_Pvp()
        If HayError = False Then Val_Cos()
        If HayError = False Then Val_Lin1()
        If HayError = False Then Val_Lin2()
        If HayError = False Then Val_CanP()
        If HayError = False Then ValidaDiv()            ' Valida Division Tipo de Producto
        If HayError = False Then ValidaLin()
        If HayError = False Then ValidaFeh()
        If HayError = False Then ValidaPrv()
        If HayError = False Then ValidaFiltro()
        If HayError = False Then Lee_datos()
        Me.Cursor = Cursors.Default

        If HayError = True Then Mostrar_Error()
    End Sub
    '====================================================================================================
    Private Sub Mostrar_Error()
        ' The message is cleared once shown, so a later error does not repeat old text.
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, "Mensaje de Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TxtError = ""
        End If
    End Sub
    '====================================================================================================
    Private Sub Val_Pvp()
        ' When the box is checked, only the column for the chosen currency is made visible. The
        ' other is not hidden here, which is why CBMoney_CheckedChanged hides all four price and
        ' cost columns before calling this.
        If CbPVP.Checked = False Then
            I52PVP.Visible = False
            I52USD.Visible = False
        Else
            If CBMoney.Checked Then
                I52USD.Visible = True
            Else
                I52PVP.Visible = True
            End If

        End If
    End Sub
    '====================================================================================================
    Private Sub Val_Cos()
        If CbCosPro.Checked = False Then
            I21COP.Visible = False
            I21CopD.Visible = False
        Else
            If CBMoney.Checked Then
                I21CopD.Visible = True
            Else
                I21COP.Visible = True
            End If
        End If
    End Sub
    '====================================================================================================
    Private Sub Val_Lin1()
        If CbLin1.Checked = False Then
            I21Lin.Visible = False
        Else
            I21Lin.Visible = True
        End If
    End Sub
    '====================================================================================================
    Private Sub Val_Lin2()
        If CbLin2.Checked = False Then
            I21Sln.Visible = False
        Else
            I21Sln.Visible = True
        End If
    End Sub
    '====================================================================================================
    Private Sub Val_CanP()
        If CbCanP.Checked = False Then
            I22Ordc.Visible = False
        Else
            I22Ordc.Visible = True
        End If
    End Sub
    '====================================================================================================
    Private Sub ValidaDiv()
        ' Empty or non-numeric input becomes 0, and 0 is rejected like a division that is not
        ' found.
        If Not IsNumeric(TxtDiv.Text) Then TxtDiv.Text = "0"
        SavTip = CInt(TxtDiv.Text)
        If SavTip = 0 Then
            LblDiv.Text = ""
            TxtError = "Division Errada. No Existe"
            HayError = True
            TxtDiv.Focus()
            Exit Sub
        End If
        ' UbicarEnDt looks up company plus division, and Existe reports whether that lookup found
        ' a row; D01Nam is read only when it did.
        SaguFact.FacDTMem.wwD01.UbicarEnDt(SavCia, SavTip)
        If SaguFact.FacDTMem.wwD01.Existe Then
            LblDiv.Text = SaguFact.FacDTMem.wwD01.D01Nam

        Else
            LblDiv.Text = ""
            TxtError = "Division Errada. No Existe"
            HayError = True
            TxtDiv.Focus()

        End If
    End Sub
    '====================================================================================================
    Private Sub ValidaLin()

        SavLin = 0
        SavSln = 0
        Dim wNameLin As String = " "
        If IsNumeric(TxtI21Lin.Text) Then SavLin = CInt(TxtI21Lin.Text)
        If SavLin = 0 Then
            LblI11nam.Text = "Todas Las Lineas"
            TxtI21Sln.Text = ""
            LblI12Nam.Text = "Todas Las Sub Lineas"
            Exit Sub
        End If

        If SaguFact.FacDTMem.ww11a Is Nothing Then SaguFact.FacDTMem.CargarInv11()
        SaguFact.FacDTMem.ww11a.UbicarEnDt(SavLin, SavSln, LblI11nam.Text, LblI12Nam.Text)


        If IsNumeric(TxtI21Sln.Text) Then SavSln = CInt(TxtI21Sln.Text)
        If SavSln = 0 Then
            TxtI21Sln.Text = ""
            LblI12Nam.Text = "Todas Las Sub Lineas"
            Exit Sub
        End If

        SaguFact.FacDTMem.ww11a.UbicarEnDt(SavLin, SavSln, LblI11nam.Text, LblI12Nam.Text)
    End Sub
    '====================================================================================================
    Private Sub ValidaFeh()
        wrkFechaH = DateHasta.Value.Date
        Ejr1Has = String.Format("{0:yyyy-MM-dd}", wrkFechaH)
        wrkFechaD = DateDesde.Value.Date
        ' Subtracting the day number lands on the last day of the previous month, and adding 1
        ' gives day 1 of the chosen month. The start therefore always snaps to the first of its
        ' month.
        Dim iDias As Integer = wrkFechaD.Day
        iDias = iDias * -1
        wrkFechaD = wrkFechaD.AddDays(iDias)
        wrkFechaD = wrkFechaD.AddDays(1)
        Ejr1Des = String.Format("{0:yyyy-MM-dd}", wrkFechaD)
        DateDesde.Value = Ejr1Des
        ' Plain string comparison is enough here, because yyyy-MM-dd text sorts in date order.
        If Ejr1Des > Ejr1Has Then
            TxtError = "Fecha DESDE no puede ser mayor a Fecha HASTA"
            HayError = True
            DateDesde.Focus()
            Exit Sub
        End If
        wrkFechaD = wrkFechaD.AddYears(-1)
        wrkFechaH = wrkFechaH.AddYears(-1)
        Ejr2Des = String.Format("{0:yyyy-MM-dd}", wrkFechaD)
        Ejr2Has = String.Format("{0:yyyy-MM-dd}", wrkFechaH)

        wrkFechaD = wrkFechaD.AddYears(-1)
        wrkFechaH = wrkFechaH.AddYears(-1)
        Ejr3Des = String.Format("{0:yyyy-MM-dd}", wrkFechaD)
        Ejr3Has = String.Format("{0:yyyy-MM-dd}", wrkFechaH)


        ' The header labels show each window's end date. The third uses wrkFechaH, which by now
        ' has been moved back two years.
        wrkFehEj1 = "Venta: " + String.Format("{0:dd-MM-yyyy}", DateHasta.Value.Date)
        wrkFehEj2 = "Venta: " + String.Format("{0:dd-MM-yyyy}", DateHasta.Value.Date.AddYears(-1))
        wrkFehEj3 = "Venta: " + String.Format("{0:dd-MM-yyyy}", wrkFechaH)
        Dim iAno As Integer
        Dim iMes As Integer
        Dim iAno2 As Integer
        Dim iMes2 As Integer
        ' Months are counted from the year and month parts of the two strings, inclusively.
        ' Example: start yyyy-01-01 and end yyyy-06-30 give (12y+6) - (12y+1) + 1 = 6. Since the
        ' start is never after the end, the result is at least 1.
        iAno = CInt(Ejr1Has.Substring(0, 4))
        iMes = CInt(Ejr1Has.Substring(5, 2))
        wrkMeses = ((iAno * 12) + iMes)
        iAno2 = CInt(Ejr1Des.Substring(0, 4))
        iMes2 = CInt(Ejr1Des.Substring(5, 2))
        wrkMeses = ((wrkMeses - ((iAno2 * 12) + iMes2)) + 1)
    End Sub
    '====================================================================================================
    Private Sub ValidaPrv()
        ' Non-numeric input becomes 0, which means all suppliers. No supplier lookup is done; the
        ' label only says the filter is on.
        If Not IsNumeric(TxtI21Prv.Text) Then TxtI21Prv.Text = "0"
        SavPrv = CInt(TxtI21Prv.Text)
        If SavPrv = 0 Then
            LblPrvNam.Text = "Todos Los Proveedores"
            Exit Sub
        End If
        LblPrvNam.Text = "Solo los Productos de este Proveedor"
    End Sub
    '====================================================================================================
    Private Sub ValidaFiltro()
        ' With neither line nor supplier set, the user must confirm the full query. Yes returns
        ' with HayError still false so the search goes on; No records an error and moves focus to
        ' the line box.
        If SavPrv = 0 And SavLin = 0 Then
            TxtError = "Si NO Coloca un numero de Linea o de Proveedor, " + vbNewLine + "el largo de la consulta sera excesivo" + vbNewLine + "Desea continuar de todas formas ? "
            wResp = MessageBox.Show(TxtError, "Mensaje de Error", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If wResp = DialogResult.Yes Then Exit Sub

            TxtError = "Proceda a Colocar Numero de Linea o Proveedor o ambos"

            HayError = True
            TxtI21Lin.Focus()
            Exit Sub
        End If
    End Sub
    '====================================================================================================
    Private Sub Lee_datos()
        ' A new ClInv28 is built on each search, carrying all filter keys and the three windows.
        ' Venta_3_Ejercicios fills Dt28, and Lee_datos_Completar then rewrites it before it is
        ' bound to the grid.
        ww28a = New ClInv28
        ww28a.SavCia = SavCia
        ww28a.SavTip = SavTip
        ww28a.SavLin = SavLin
        ww28a.SavSln = SavSln
        ww28a.SavPrv = SavPrv
        ww28a.Ejr1Des = Ejr1Des
        ww28a.Ejr1Has = Ejr1Has
        ww28a.Ejr2Des = Ejr2Des
        ww28a.Ejr2Has = Ejr2Has
        ww28a.Ejr3Des = Ejr3Des
        ww28a.Ejr3Has = Ejr3Has
        ww28a.Venta_3_Ejercicios()
        Lee_datos_Completar()
        DgInv28.AutoGenerateColumns = False
        DgInv28.DataSource = ww28a.Dt28
        ' The row count is taken after Lee_datos_Completar has dropped rows with no stock, no
        ' orders and no sales.
        LblCanReg.Text = "Registros: " & ww28a.Dt28.Rows.Count
        ' Column headers are set after binding so they show the stock date, the month count and
        ' each window's end date.
        DgInv28.Columns("I22Exi").HeaderText = "Existencia: " + String.Format("{0:dd-MM-yyyy}", FechaPc)
        DgInv28.Columns("I34Venta").HeaderText = "Promedio: " + wrkMeses.ToString + " meses"
        DgInv28.Columns("I28Vta1").HeaderText = wrkFehEj1
        DgInv28.Columns("I28Vta2").HeaderText = wrkFehEj2
        DgInv28.Columns("I28Vta3").HeaderText = wrkFehEj3
    End Sub
    '====================================================================================================
    Private Sub Lee_datos_Completar()
        'I22Exi 
        'I22Ordc
        'I28Vta1
        'I28Vta2
        'I28Vta3
        'I34Venta
        Dim wExis As Decimal
        Dim wOrde As Decimal
        Dim wSemi As Decimal
        Dim wVta1 As Decimal
        Dim wVta2 As Decimal
        Dim wVta3 As Decimal
        Dim wProm As Decimal
        Dim wError As String = " "
        ' Nulls in the numeric columns become 0 first, so the CDec reads below do not fail on
        ' DBNull.
        For Each dt As DataRow In ww28a.Dt28.Rows
            With dt
                If IsDBNull(dt("I22Exi")) Then dt("I22Exi") = 0
                If IsDBNull(dt("I22Ordc")) Then dt("I22Ordc") = 0
                If IsDBNull(dt("I28Vta1")) Then dt("I28Vta1") = 0
                If IsDBNull(dt("I28Vta2")) Then dt("I28Vta2") = 0
                If IsDBNull(dt("I28Vta3")) Then dt("I28Vta3") = 0
                If IsDBNull(dt("I34Venta")) Then dt("I34Venta") = 0
                If IsDBNull(dt("I52PVP")) Then dt("I52PVP") = 0
                '********************************************************************************************************************************************
                wExis = CDec(dt("I22Exi"))
                wOrde = CDec(dt("I22Ordc"))
                ' The reference level is stock plus quantity on order; a product is flagged to buy
                ' only when its monthly average exceeds it.
                wSemi = wExis + wOrde
                wVta1 = CDec(dt("I28Vta1"))
                wVta2 = CDec(dt("I28Vta2"))
                wVta3 = CDec(dt("I28Vta3"))
                wProm = CDec(dt("I34Venta"))

                wError = " "
                '********************************************************************************************************************************************
                '    PRODUCTOS NUEVOS: SI TODASS LAS VENTAS SON CERO Y EXISTENCIA ES CERO TAMBIEN
                If wExis = 0 And wOrde = 0 And wVta1 = 0 And wVta2 = 0 And wVta3 = 0 Then
                    ' Delete only marks the row; AcceptChanges after the loop removes it. No
                    ' column of the row is touched after it is marked.
                    dt.Delete()
                Else


                    '********************************************************************************************************************************************
                    wVta1 = wVta1 * -1
                    wVta2 = wVta2 * -1
                    wVta3 = wVta3 * -1
                    wProm = wProm * -1
                    If wProm <> 0 Then wProm = wProm / wrkMeses
                    '********************************************************************************************************************************************
                    '                 COMPRAR: SI Vta1 es Mayor a cero y la Venta Mensual es mayor a uno (1)
                    '                                     y la Venta sea Mayor que el Semaforo
                    '********************************************************************************************************************************************
                    If wVta1 > 0 And wProm >= 1 And wProm > wSemi Then
                        wError = "Comprar"
                    Else
                        '********************************************************************************************************************************************
                        ' TODAS LAS DEMAS SI HAY EXISTENCIA
                        '********************************************************************************************************************************************
                        If wExis > 0 Then
                            '********************************************************************************************************************************************
                            ' SI HAY EXISTENCIA, LAS 3 VENTAS SON CERO (3 Años), S/M , SIN MOVIMIENTO, NO VENDIDO
                            '********************************************************************************************************************************************
                            If wVta1 = 0 And wVta2 = 0 And wVta3 = 0 Then
                                wError = "S/M (3)"
                            Else
                                '********************************************************************************************************************************************
                                ' SI HAY EXISTENCIA, LAS 2 VENTAS DOS (2) ULTIMAS VENTAS SON CERO
                                '********************************************************************************************************************************************
                                If wVta1 = 0 And wVta2 = 0 Then
                                    wError = "S/M (2)"
                                Else
                                    '********************************************************************************************************************************************
                                    ' SI HAY EXISTENCIA, LA ULTIMA VENTAS ES CERO
                                    '********************************************************************************************************************************************
                                    If wVta1 = 0 Then
                                        wError = "S/M (1)"
                                    End If
                                End If
                            End If
                        End If
                    End If
                    dt("I28Vta1") = wVta1
                    dt("I28Vta2") = wVta2
                    dt("I28Vta3") = wVta3
                    dt("I34Venta") = wProm
                    dt("I28Error") = wError
                End If
            End With
        Next
        ' Commits the rewritten values and removes the deleted rows before the table is bound.
        ww28a.Dt28.AcceptChanges()

    End Sub
    '==================================================================================================================
    Private Sub BuscaLinea()
        Me.Cursor = Cursors.WaitCursor
        ' Opens the line picker seeded with the current line (non-numeric input becomes 0). The
        ' three fields are filled only if the picker returns a result.
        Dim f28Lin As New IN1106a
        If Not IsNumeric(TxtI21Lin.Text) Then TxtI21Lin.Text = "0"
        SavLin = CInt(TxtI21Lin.Text)
        f28Lin.PrgIn1106a(SavLin)
        If f28Lin.RetornoIN1106a IsNot Nothing Then
            TxtI21Lin.Text = f28Lin.RetornoIN1106a.I11Lin
            TxtI21Sln.Text = f28Lin.RetornoIN1106a.I12Sub
            LblI11nam.Text = f28Lin.RetornoIN1106a.I11Nam
        End If
        Me.Cursor = Cursors.Default

    End Sub
    '==================================================================================================================
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ' Hides the info label before each new search runs through the validation chain.
        LblInfo.Visible = False
        ValidarDatos()
    End Sub

    Private Sub TxtI21Lin_DoubleClick(sender As Object, e As EventArgs) Handles TxtI21Lin.DoubleClick
        BuscaLinea()
    End Sub

    ''' <summary>
    ''' Double-clicking either the line box or the sub-line box opens the same picker.
    ''' </summary>
    Private Sub TxtI21Sln_DoubleClick(sender As Object, e As EventArgs) Handles TxtI21Sln.DoubleClick
        BuscaLinea()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI21Lin.KeyPress, TxtI21Sln.KeyPress, TxtI21Prv.KeyPress, TxtDiv.KeyPress
        Dim wKey As Char = e.KeyChar
        ' Lets only digits and backspace through the four numeric boxes; any other key is
        ' swallowed.
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        ' Title lines for the sheet are joined with the "¬" separator. The range shown is the one
        ' from the last successful date validation.
        Dim wTitulos As String = Me.Name + "_" + SavCia.ToString + "_" + SavTip.ToString + "_" + SaguFact.FacDTMem.ww00a.I00Hoy + "¬"
        wTitulos = wTitulos + "HISTORICO DE VENTA DE PRODUCTOS EN UNIDADES      Fecha: " + SaguFact.FacDTMem.ww00a.I00Hoy + "¬"
        wTitulos = wTitulos + "Compañia: " + SavCia.ToString + ", Tipo de Producto: " + SavTip.ToString + "¬"
        wTitulos = wTitulos + "Fecha Desde: " + Ejr1Des + ",  Hasta: " + Ejr1Has + "¬"

        Me.Cursor = Cursors.WaitCursor
        HsUtil.DgToExcel.HojaDeExcel(Me.Name, DgInv28, wTitulos)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub DgInv28_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv28.CellClick
        Dim columnIndex As Integer
        ' Clicks on the header row (index -1) or on an empty grid are ignored.
        If DgInv28.RowCount < 1 Or e.RowIndex < 0 Then Exit Sub
        columnIndex = e.ColumnIndex
        If columnIndex < 0 Then Exit Sub
        Dim columnName As String = DgInv28.Columns(columnIndex).Name.Trim.ToUpper
        ' Only the detail button column acts. It copies the row's company, division, product and
        ' supplier into the Sav fields and opens the detail.
        If columnName = "BTNVER" Then
            SavCia = DgInv28.CurrentRow.Cells("I21Cia").Value.ToString
            SavTip = DgInv28.CurrentRow.Cells("I21Tip").Value.ToString
            SavCod = DgInv28.CurrentRow.Cells("I21Cod").Value.ToString
            SavPrv = DgInv28.CurrentRow.Cells("I21Prv").Value.ToString
            Ver_Detalle(SavCia, SavTip, SavCod, SavPrv)
        End If
    End Sub

    Private Sub Ver_Detalle(ByRef pCia As Integer, ByRef pTip As Integer, ByRef pCod As Integer, ByRef pPrv As Integer)

        Me.Cursor = Cursors.WaitCursor
        ' This form is hidden while the detail call runs and shown again once that call returns.
        Me.Visible = False
        Dim f28 As New In2806a
        f28.FactIn2806a_Prd(pCia, pTip, pCod, pPrv, 0)
        Me.Visible = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CBMoney_CheckedChanged(sender As Object, e As EventArgs) Handles CBMoney.CheckedChanged
        ' Before the first search there is no result to adjust, so checkbox changes are ignored
        ' until then. The columns are set on the next search, when ValidarDatos runs the Val_
        ' steps.
        If ww28a Is Nothing Then Exit Sub
        ' All four price and cost columns are hidden first, so that switching currency does not
        ' leave the previous currency's column showing.
        I52PVP.Visible = False
        I52USD.Visible = False
        I21COP.Visible = False
        I21CopD.Visible = False
        Val_Pvp()
        Val_Cos()

    End Sub

    Private Sub CbPVP_CheckedChanged(sender As Object, e As EventArgs) Handles CbPVP.CheckedChanged
        If ww28a Is Nothing Then Exit Sub
        Val_Pvp()
    End Sub

    Private Sub CbCosPro_CheckedChanged(sender As Object, e As EventArgs) Handles CbCosPro.CheckedChanged
        If ww28a Is Nothing Then Exit Sub
        Val_Cos()
    End Sub

    Private Sub CbLin1_CheckedChanged(sender As Object, e As EventArgs) Handles CbLin1.CheckedChanged
        If ww28a Is Nothing Then Exit Sub
        Val_Lin1()
    End Sub

    Private Sub CbLin2_CheckedChanged(sender As Object, e As EventArgs) Handles CbLin2.CheckedChanged
        If ww28a Is Nothing Then Exit Sub
        Val_Lin2()
    End Sub

    Private Sub CbCanP_CheckedChanged(sender As Object, e As EventArgs) Handles CbCanP.CheckedChanged
        If ww28a Is Nothing Then Exit Sub
        Val_CanP()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
