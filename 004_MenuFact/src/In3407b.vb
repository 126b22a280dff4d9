' Shows a per-client summary of product and service sales, filtered by client, agency, division,
' line and a date range. PrgIn3407bxx seeds the filter boxes from its arguments, fills in missing
' dates, runs a first query and then shows the form modally. ValidarDatos reads the boxes back
' into the Sav* fields in a fixed chain, and LeeInv34 loads the rows through clInv34 and writes
' the totals. Double-click lookups fill the code boxes, and a click on the BTNPRD grid column
' opens In3407c for that row. The Sav* fields are the shared state that all of these read and
' overwrite.
Imports SaguFact
Public Class In3407b
    ''' <summary>
    ''' A new instance is created for every query, and its Dt34 table becomes the grid's data
    ''' source.
    ''' </summary>
    Dim ww34m As clInv34 = Nothing
    Dim PrgTitulo As String = "Resumen de Venta de Productos y Servicios por Cliente"
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim SavCia As Integer = 0
    Dim SavAge As Integer = 0
    Dim SavDiv As Integer = 0
    Dim SavLin As Integer = 0
    Dim SavClt As Integer = 0
    Dim SavNam As String = ""
    Dim SavDes As String = ""
    Dim SavHas As String = ""
    ''' <summary>
    ''' Scratch date shared by PrgIn3407bxx and ValidaFeh.
    ''' </summary>
    Dim wrkFecha As DateTime

    Public Function PrgIn3407bxx(ByVal pClt As Integer,
                                 ByVal pAge As Integer,
                                 ByVal pDiv As Integer,
                                 ByVal pLin As Integer,
                                 ByVal pDes As String,
                                 ByVal pHas As String) As String
        Me.Text = Me.Name & ", Operador:" & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & CStr(SegSagu.Wp03a.P03aNIV)
        SavCia = FacDTMem.ww01a.I01Cia
        SavClt = pClt
        SavAge = pAge
        SavDiv = pDiv
        SavLin = pLin
        SavDes = pDes
        SavHas = pHas
        LblTit.Text = PrgTitulo.Trim + vbCrLf + FacDTMem.ww01a.I01Nom.Trim
        TxtI34Clt.Text = CStr(SavClt)
        TxtCltNam.Text = ""
        TxtI34Age.Text = CStr(SavAge)
        TxtI34Div.Text = CStr(SavDiv)
        TxtI34Lin.Text = CStr(SavLin)
        ' Only a 10-character string is parsed. Any other length, including empty, falls back to
        ' the date held in I00Hoy.
        If SavHas.Length = 10 Then
            wrkFecha = CDate(SavHas)
        Else
            wrkFecha = CDate(FacDTMem.ww00a.I00Hoy)
        End If
        DateHasta.Value = wrkFecha
        ' Reformatting to yyyy-MM-dd lets ValidaFeh order the two dates by plain string
        ' comparison.
        SavHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        If SavDes.Length = 10 Then
            wrkFecha = CDate(SavDes)
        Else
            ' When I00Hoy is in yyyy-MM-dd form, its first eight characters plus "01" give the
            ' first day of the current month.
            SavDes = FacDTMem.ww00a.I00Hoy.Substring(0, 8) + "01"
            wrkFecha = CDate(SavDes)
        End If
        DateDesde.Value = wrkFecha
        SavDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        ' The query runs before ShowDialog, so the grid is already filled when the form appears.
        ' The call only returns after the form closes.
        ValidarDatos()
        Me.ShowDialog()
        Return "Ok"
    End Function

    Private Sub ValidarDatos()
        Cursor = Cursors.WaitCursor
        Refresh()
        ' Of the steps below, only ValidaFeh sets HayError, so the query is skipped only when the
        ' dates are reversed.
        HayError = False
        If HayError = False Then ValidaAge()
        If HayError = False Then ValidaDiv()
        If HayError = False Then ValidaLin()
        If HayError = False Then ValidaClt()
        If HayError = False Then ValidaFeh()
        If HayError = False Then LeeInv34()
        Cursor = Cursors.Default
        If HayError Then
            MessageBox.Show(Me.TxtError, Me.PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ValidaAge()
        ' A blank or non-numeric box yields 0, and the box is cleared so it visibly shows the
        ' empty value passed to clInv34.
        SavAge = 0
        If IsNumeric(TxtI34Age.Text) Then SavAge = CInt(TxtI34Age.Text)
        If SavAge = 0 Then TxtI34Age.Text = ""
    End Sub

    Private Sub ValidaDiv()
        SavDiv = 0
        If IsNumeric(TxtI34Div.Text) Then SavDiv = CInt(TxtI34Div.Text)
        If SavDiv = 0 Then TxtI34Div.Text = ""
    End Sub

    ''' <summary>
    ''' A non-zero client code clears the name box, so the code takes precedence. The name is used
    ''' only when the code is blank, which TxtCltNam_KeyPress arranges.
    ''' </summary>
    Private Sub ValidaClt()
        SavClt = 0
        SavNam = ""
        If IsNumeric(TxtI34Clt.Text) Then SavClt = CInt(TxtI34Clt.Text)
        If SavClt = 0 Then
            TxtI34Clt.Text = ""
        Else
            TxtCltNam.Text = ""
        End If
        If Not TxtCltNam.Text = "" Then
            ' The trimmed, upper-cased name is what LeeInv34 passes as C01NamL.
            TxtCltNam.Text = TxtCltNam.Text.Trim.ToUpper
            SavNam = TxtCltNam.Text
        End If
    End Sub

    Private Sub ValidaLin()
        SavLin = 0
        If IsNumeric(TxtI34Lin.Text) Then SavLin = CInt(TxtI34Lin.Text)
        If SavLin = 0 Then TxtI34Lin.Text = ""
    End Sub

    Private Sub ValidaFeh()
        wrkFecha = DateDesde.Value.Date
        SavDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        wrkFecha = DateHasta.Value.Date
        SavHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        ' Equal dates pass. Only Desde later than Hasta is rejected.
        If SavDes > SavHas Then
            TxtError = " Fecha DESDE mayor que Fecha HASTA "
            HayError = True
        End If
    End Sub

    Private Sub LeeInv34()
        ww34m = New clInv34
        ww34m.I34Cia = SavCia
        ww34m.I34Clt = SavClt
        ww34m.I34Age = SavAge
        ww34m.I34Div = SavDiv
        ww34m.I34Lin = SavLin
        ww34m.C01NamL = SavNam
        ww34m.FechaDes = SavDes
        ww34m.FechaHas = SavHas
        ww34m.Lee_34_Sum1()
        ' With auto-generation off, only the grid's predefined columns are shown.
        DgInv34.AutoGenerateColumns = False
        DgInv34.DataSource = ww34m.Dt34
        ' An empty result clears every total box and shows its own message, separate from the one
        ' in ValidarDatos.
        If ww34m.Dt34.Rows.Count < 1 Then
            TxtError = "No hay Registros para Mostrar"
            TxtCanReg.Text = ""
            TxtCan.Text = ""
            TxtBru.Text = ""
            TxtIVA.Text = ""
            TxtNet.Text = ""
            TxtNetD.Text = ""
            MessageBox.Show(Me.TxtError, Me.PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            TxtCanReg.Text = "R: " + CStr(ww34m.Dt34.Rows.Count)
            Dim T_Can As Integer
            Dim T_Bru As Decimal
            Dim T_Imv As Decimal
            Dim T_Net As Decimal
            Dim T_NetD As Decimal
            ' Each Compute sums the whole column, since the filter is empty. The Format calls then
            ' add thousands separators and two decimals, so 1234.5 shows as 1,234.50.
            T_Can = CInt(ww34m.Dt34.Compute("Sum(I34Can)", ""))
            T_Bru = CDec(ww34m.Dt34.Compute("Sum(I34Sub)", ""))
            T_Imv = CDec(ww34m.Dt34.Compute("Sum(I34Imv)", ""))
            T_Net = CDec(ww34m.Dt34.Compute("Sum(I34Net)", ""))
            T_NetD = CDec(ww34m.Dt34.Compute("Sum(I34NetD)", ""))
            TxtCan.Text = CStr(T_Can)
            TxtBru.Text = Format(T_Bru, "#,##0.00")
            TxtIVA.Text = Format(T_Imv, "#,##0.00")
            TxtNet.Text = Format(T_Net, "#,##0.00")
            TxtNetD.Text = Format(T_NetD, "#,##0.00")
        End If
    End Sub

    Private Sub VerIn3407c()
        Dim ObjPrg As New In3407c
        Visible = False
        Cursor = Cursors.WaitCursor
        ' The form is hidden while In3407c runs. The blank sixth argument and the Sav* values from
        ' the clicked row are passed as they are.
        ObjPrg.PrgIn3407c(SavClt, SavNam, SavAge, SavDiv, SavLin, " ", SavDes, SavHas)
        ' Only SavClt is reset. The next search re-reads every Sav* field from the boxes anyway.
        SavClt = 0
        Cursor = Cursors.Default
        Visible = True
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ' Re-reads all filter boxes, so lookup results and typed values take effect only here.
        ValidarDatos()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Me.Cursor = Cursors.WaitCursor
        'Copia a Excel por Filtro
        Dim HojName as String    = me.Name & FacDTMem.ww00a.I00Hoy & "-VentasClt"
        Dim ExcelObj As New HsUtil.DgToExcel
        ExcelObj.HojaDeExcel(Conex.parSistema,DgInv34,HojName)
        Cursor = Cursors.Default
    End Sub

    Private Sub TxtI34Clt_DoubleClick(sender As Object, e As EventArgs) Handles TxtI34Clt.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim ObjCC As New CC0106b
        ObjCC.FactCC0106b("")
        ' Nothing means the lookup was closed without a choice, so the current filter stays
        ' unchanged.
        If ObjCC.RetornoCC0106b Is Nothing Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        SavClt = ObjCC.RetornoCC0106b.C01COD
        ' This name is discarded on the next search, because ValidaClt resets SavNam and clears
        ' the name box whenever a code is present.
        SavNam = ObjCC.RetornoCC0106b.C01NAML.Trim
        TxtI34Clt.Text = CStr(SavClt)
        Cursor = Cursors.Default
    End Sub

    Private Sub TxtI34Age_DoubleClick(sender As Object, e As EventArgs) Handles TxtI34Age.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim PrgObj As New IN0206a
        PrgObj.PrgIn0206a(Nothing)
        If PrgObj.RetornoIN0206a Is Nothing Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' Only the box and SavAge change. The search is not re-run.
        SavAge = PrgObj.RetornoIN0206a.I02AGE
        TxtI34Age.Text = CStr(SavAge)
        Cursor = Cursors.Default
    End Sub

    Private Sub TxtI34Div_DoubleClick(sender As Object, e As EventArgs) Handles TxtI34Div.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim PrgObj As New DI0106a
        PrgObj.ConsultaDIV01()
        If PrgObj.RetornoDI0106a Is Nothing Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' As with the other lookups, the chosen division applies at the next Buscar.
        SavDiv = PrgObj.RetornoDI0106a.D01NRO
        TxtI34Div.Text = CStr(SavDiv)
        Cursor = Cursors.Default
    End Sub

    Private Sub TxtI34Lin_DoubleClick(sender As Object, e As EventArgs) Handles TxtI34Lin.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim PrgObj As New IN1106a
        PrgObj.PrgIn1106a(CInt("0"))
        If PrgObj.RetornoIN1106a Is Nothing Then
            Cursor = Cursors.Default
            Exit Sub
        End If
        ' The chosen line fills the box and waits for the next Buscar.
        SavLin = PrgObj.RetornoIN1106a.I11Lin
        TxtI34Lin.Text = CStr(SavLin)
        Cursor = Cursors.Default
    End Sub

    Private Sub SoloNro_KeyPress(ByVal sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles _
        TxtI34Clt.KeyPress,
        TxtI34Lin.KeyPress,
        TxtI34Div.KeyPress,
        TxtI34Age.KeyPress
        Dim wrkCar As Char = e.KeyChar
        ' Only digits and Backspace reach the box. ValidaAge and its siblings still check
        ' IsNumeric on whatever text ends up there.
        If (wrkCar >= "0"c AndAlso wrkCar <= "9"c) Or wrkCar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtCltNam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCltNam.KeyPress
        ' Typing a name blanks the client code, so ValidaClt keeps the name as the filter.
        If TxtI34Clt.Text.Length > 0 Then TxtI34Clt.Text = ""
    End Sub

    Private Sub DgInv34_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv34.CellClick
        ' SavClt is reset first, so clicks on headers or other columns leave it at 0.
        SavClt = 0
        ' Header clicks arrive with RowIndex -1 and are ignored.
        If DgInv34.RowCount < 1 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        Dim IdxCol As Integer = e.ColumnIndex
        If IdxCol < 0 Then
            Exit Sub
        End If
        Dim wColNam As String = DgInv34.Columns(IdxCol).Name.Trim.ToUpper
        If wColNam = "BTNPRD" Then
            SavClt = CInt(DgInv34.CurrentRow.Cells("I34Clt").Value)
            SavNam = CStr(DgInv34.CurrentRow.Cells("C01NamL").Value)
            SavAge = CInt(DgInv34.CurrentRow.Cells("I34Age").Value)
            SavDiv = CInt(DgInv34.CurrentRow.Cells("I34Div").Value)
            ' The line code comes from the I20Lin column, not from an I34 column.
            SavLin = CInt(DgInv34.CurrentRow.Cells("I20Lin").Value)
            VerIn3407c()
        Else
            '   sigue
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing ends the ShowDialog in PrgIn3407bxx, which then returns "Ok".
        Me.Close()
    End Sub

End Class
