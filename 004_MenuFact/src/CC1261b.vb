Imports SaguFact

Public Class CC1261b
    ''' <summary>
    ''' PrgCC1261b prefixes this text with the form's Name, and the result is the caption of every
    ''' message box the form shows.
    ''' </summary>
    Dim PrgTitulo As String = ": Consulta Cobranza del Periodo "

    ''' <summary>
    ''' DtClt12a feeds the grid: one row per company, division, agency, client and packed invoice
    ''' key. LeeClt12b and ArmaDg2 later rewrite its amounts in place. DtClt12b holds per-invoice
    ''' sums restricted by C12Trn1 and is only read through Select in LeeClt12c.
    ''' </summary>
    Dim DtClt12a As DataTable
    Dim DtClt12b As DataTable

    Dim DtInv34 As DataTable

    Dim DTw As DataTable
    Dim Filaw As DataRow

    ''' <summary>
    ''' These hold the last accepted filter values. ArmaFiltro builds every query from them rather
    ''' than from the text boxes, so they change only after a validator succeeds. A value of 0 means
    ''' no restriction on that field.
    ''' </summary>
    Dim SavCiaNro As Integer
    Dim SavDivNro As Integer
    Dim SavCltNro As Integer = 0
    Dim SavCltNam As String = ""
    Dim SavAgeNro As Integer = 0
    Dim SavAgeNam As String = ""
    Dim SavVenNro As Integer = 0
    Dim SavVenNam As String = ""
    Dim SavDes As String = ""
    Dim SavHas As String = ""

    ''' <summary>
    ''' Per-row working values shared between a loop and its helper. LeeClt12b and ArmaDg2 load the
    ''' row keys here. LeeClt12c and UbicaInv34 read those keys and leave their results in w12MonBs,
    ''' w12MonOt, w12Ven and the w34 fields.
    ''' </summary>
    Dim w12MonBs As Decimal
    Dim w12MonOt As Decimal
    Dim w12Cia As Integer
    Dim w12Age As Integer
    Dim w12Clt As Integer
    Dim w12Factura As Integer
    Dim w12Ven As Integer

    Dim w34SiCable As Decimal
    Dim w34NoCable As Decimal
    Dim w34Iva As Decimal
    Dim w34Neto As Decimal

    Dim FechaHasta As DateTime = DateTime.Now
    Dim FechaDesde As DateTime = DateTime.Now
    Dim CanReg As Integer
    Dim In49 As Boolean = False
    ''' <summary>
    ''' Any validation or read step can set this. ValidarDatos checks it before each next step, so
    ''' the first failure stops the rest of the chain.
    ''' </summary>
    Dim HayError As Boolean = False
    Dim TxtError As String

    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String

    ''' <summary>
    ''' The trailing spaces keep each table name apart from the SQL text that follows it.
    ''' Cargar_Tablas may add a qualifier in front.
    ''' </summary>
    Private tClt01 As String = "Clt01 "
    Private tClt11 As String = "Clt11 "
    Private tClt12 As String = "Clt12 "
    Private tInv02 As String = "Inv02Age "
    Private tInv05 As String = "Inv05Trn "
    Private tInv34 As String = "Inv34Mov "
    Private tVen01 As String = "Ven01 "

    Public Function PrgCC1261b() As String

        Text = Name & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        PrgTitulo = Name & PrgTitulo

        ' This must run before any query, because it qualifies the table names. It prepends to the
        ' current value, so a second call would add the qualifier twice.
        Cargar_Tablas()

        ' The starting company, agency and division come from session memory. Client and seller
        ' start at 0, meaning all.
        SavCiaNro = FacDTMem.ww01a.I01Cia
        SavAgeNro = FacDTMem.ww02a.I02Age
        SavAgeNam = FacDTMem.ww02a.I02Nam.Trim
        SavDivNro = FacDTMem.wwD01.D01Nro

        TxtCiaNro.Text = SavCiaNro
        TxtAgeNro.Text = SavAgeNro
        TxtDivNro.Text = SavDivNro
        LblCiaNam.Text = FacDTMem.ww01a.I01Nom.Trim
        LblAgeNam.Text = FacDTMem.ww02a.I02Nam.Trim
        LblDivNam.Text = FacDTMem.wwD01.D01Nam.Trim

        TxtCltNro.Text = "0"
        LblCltNam.Text = ""
        TxtVenNro.Text = "0"
        LblVenNam.Text = ""

        ' The default range is the whole previous month. If today is the 15th, AddMonths(-1) gives
        ' the 15th of last month, CanReg becomes -14 and the start lands on the 1st. Hasta is that
        ' start plus one month minus one day, which is the last day of that month. On the 1st no
        ' days are subtracted.
        FechaDesde = DateTime.Now
        FechaDesde = FechaDesde.AddMonths(-1)
        CanReg = FechaDesde.Day
        If CanReg > 1 Then
            CanReg = ((CanReg - 1) * -1)
            FechaDesde = FechaDesde.AddDays(CanReg)
        End If
        FechaHasta = FechaDesde.AddMonths(1)
        FechaHasta = FechaHasta.AddDays(-1)

        DateDesde.Value = FechaDesde
        DateHasta.Value = FechaHasta

        ' ShowDialog blocks until the form closes, so the caller always receives "OK" afterwards,
        ' whatever was searched.
        ShowDialog()
        Return "OK"
    End Function

    Private Sub CC1261b_Load(sender As Object, e As EventArgs) Handles Me.Load
        Show()
    End Sub

    Private Sub Cargar_Tablas()
        ' With engine "3", each table name gets the P01LInvD value and a dot in front.
        If Conex.parCualMotor = "3" Then
            tClt01 = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt01
            tClt11 = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt11
            tClt12 = SegSagu.Wp01a.P01LInvD.Trim & "." & tClt12
            tInv02 = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02
            tInv05 = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv05
            tInv34 = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34
            tVen01 = SegSagu.Wp01a.P01LInvD.Trim & "." & tVen01
        End If
    End Sub

    Private Sub ValidarDatos()
        Cursor = Cursors.WaitCursor
        Me.Refresh()
        ' HayError is reset so an earlier failed search does not block this one. The order
        ' matters: the read steps call ArmaFiltro, which uses SavAgeNro, SavCltNro, SavVenNro,
        ' SavDes and SavHas, and only the validators before them set those values.
        HayError = False
        If Not HayError Then ValidaAge()
        If Not HayError Then ValidaClt()
        If Not HayError Then ValidaVen()
        If Not HayError Then ValidaFeh()
        If Not HayError Then LeeClt12a()
        If Not HayError Then LeeInv34()
        Cursor = Cursors.Default
    End Sub

    Private Sub ValidaAge()
        ' Empty or non-numeric text becomes 0, meaning all agencies, so CInt cannot fail here.
        If Not IsNumeric(TxtAgeNro.Text) Then TxtAgeNro.Text = "0"
        Dim xAgeNro As Integer = CInt(TxtAgeNro.Text)
        ' If the number equals the last accepted one, the stored name is reused and no database
        ' lookup is made.
        If xAgeNro = SavAgeNro Then
            TxtAgeNro.Text = SavAgeNro
            LblAgeNam.Text = SavAgeNam
        Else
            If xAgeNro = 0 Then
                LblAgeNam.Text = "Todas las Agencias"
            Else   ' Chequea el Cte en la BD
                StrTabla = tInv02
                StrCampos = "I02Nam"
                ' The agency is looked up within the current company.
                StrFiltro = "I02Cia =" & SavCiaNro & " and I02Age =" & xAgeNro
                DTw = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, "")
                If DTw.Rows.Count < 1 Then
                    LblAgeNam.Text = " "
                    TxtError = " La Agencia No Existe en la Base de Datos "
                    HayError = True
                Else
                    Filaw = DTw.Rows(0)
                    LblAgeNam.Text = Filaw.Item("I02Nam").trim
                End If
            End If
        End If
        ' On failure the Sav values keep their previous accepted values, and focus returns to the
        ' box so it can be corrected.
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtAgeNro.Focus()
        Else
            SavAgeNro = CInt(TxtAgeNro.Text)
            SavAgeNam = LblAgeNam.Text
        End If
    End Sub

    Private Sub ValidaClt()
        ' Same rules as the agency, but the client is looked up by code alone, without the
        ' company.
        If Not IsNumeric(TxtCltNro.Text) Then TxtCltNro.Text = "0"
        Dim xCltNro As Integer = CInt(TxtCltNro.Text)
        If xCltNro = SavCltNro Then
            TxtCltNro.Text = SavCltNro
            LblCltNam.Text = SavCltNam
        Else
            If xCltNro = 0 Then
                LblCltNam.Text = "Todos los Clientes"
            Else   ' Chequea el Cte en la BD
                StrTabla = tClt01
                StrCampos = "C01Nam"
                StrFiltro = "C01Cod =" & xCltNro
                DTw = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, "")
                If DTw.Rows.Count < 1 Then
                    LblCltNam.Text = " "
                    TxtError = " El Cliente No Existe en la Base de Datos "
                    HayError = True
                Else
                    Filaw = DTw.Rows(0)
                    LblCltNam.Text = Filaw.Item("C01Nam").trim
                End If
            End If
        End If
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtCltNro.Focus()
        Else
            SavCltNro = CInt(TxtCltNro.Text)
            SavCltNam = LblCltNam.Text
        End If
    End Sub

    Private Sub ValidaVen()
        If Not IsNumeric(TxtVenNro.Text) Then TxtVenNro.Text = "0"
        Dim xVenNro As Integer = CInt(TxtVenNro.Text)
        If xVenNro = SavVenNro Then
            TxtVenNro.Text = SavVenNro
            LblVenNam.Text = SavVenNam
        Else
            If xVenNro = 0 Then
                LblVenNam.Text = "Todos los Vendedores/Cobradores"
            Else   ' Chequea el Cte en la BD

                StrTabla = tVen01
                StrCampos = "V01Nom"
                ' The seller lookup is scoped to the current company, like the agency lookup.
                StrFiltro = "V01Cia =" & SavCiaNro & " and V01Cod =" & xVenNro
                DTw = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, "")
                If DTw.Rows.Count < 1 Then
                    LblVenNam.Text = " "
                    TxtError = " El Vendedor No Existe en la Base de Datos "
                    HayError = True
                Else
                    Filaw = DTw.Rows(0)
                    LblVenNam.Text = Filaw.Item("V01Nom").trim
                End If
            End If
        End If
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtVenNro.Focus()
        Else
            SavVenNro = CInt(TxtVenNro.Text)
            SavVenNam = LblVenNam.Text
        End If
    End Sub

    Private Sub ValidaFeh()
        FechaDesde = DateDesde.Value.Date
        FechaHasta = DateHasta.Value.Date
        ' The dates are compared as yyyy-MM-dd strings. This fixed-width form sorts in the same
        ' order as the dates themselves. Equal dates are accepted.
        SavDes = String.Format("{0:yyyy-MM-dd}", Me.FechaDesde)
        SavHas = String.Format("{0:yyyy-MM-dd}", Me.FechaHasta)
        If SavDes > SavHas Then
            TxtError = " Fecha DESDE mayor que Fecha HASTA "
            HayError = True
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub LeeClt12a()
        StrTabla = tClt12
        ' C12Factura packs C12Que and C12Fac into one number: Que 1 and Fac 2345 give 10002345.
        ' C12MonOt, C12Vende and the I34 columns are zero placeholders, so the grid shows those
        ' columns before LeeClt12b and ArmaDg2 fill them.
        StrCampos = "C12Cia, C12Div, C12AGE, sum(C12Mon) as C12MonBs, 0.00 as C12MonOt, C12Cod, ((C12Que * 10000000)+C12Fac) as C12Factura, 0 as C12Vende"
        StrCampos &= ", 0.00 as I34MonA, 0.00 as I34MonB, 0.00 as I34Iva, 0.00 as I34Neto"

        ArmaFiltro()
        ' StrOrden carries both the Group By and the Order By clauses as one piece of text passed
        ' after the filter.
        StrOrden = "Group by C12Cia, C12Div, C12Age, C12Cod, C12Que, C12Fac "
        StrOrden &= " Order By C12Cia, C12Div, C12Age, C12Cod, C12Que, C12Fac"
        DtClt12a = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        DgClt12.DataSource = DtClt12a
        CanReg = DtClt12a.Rows.Count
        TxtCanReg.Text = "Reg.: " & CanReg
        ' An empty result sets HayError, so ValidarDatos skips LeeInv34.
        If DtClt12a.Rows.Count < 1 Then
            TxtError = "NO Hay datos para Mostrar "
            HayError = True
        Else
            LeeClt12b()
            Me.Refresh()
        End If
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub LeeClt12b()
        StrTabla = tClt12
        StrCampos = "C12Cia, C12Div, C12AGE, C12Cod, ((C12Que * 10000000)+C12Fac) as C12Factura, sum(C12Mon) as C12MonOt"
        ArmaFiltro()
        ' This uses the same filter as LeeClt12a but excludes C12Trn1 values 11 to 15. DtClt12b
        ' therefore sums only the other transactions per invoice.
        StrFiltro &= " and (C12Trn1<11 or C12Trn1>15)"
        StrOrden = "Group by C12Cia, C12Div, C12Age, C12Cod, C12Que, C12Fac "
        StrOrden &= " Order By C12Cia, C12Div, C12Age, C12Cod, C12Que, C12Fac"
        DtClt12b = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        If DtClt12a.Rows.Count > 0 Then
            For Each w As Object In DtClt12a.Rows
                w12Cia = w("C12Cia")
                w12Age = w("C12Age")
                w12Clt = w("C12Cod")
                w12Factura = w("C12Factura")
                w12MonBs = w("C12MonBs")
                ' Both sums are negated before display. If an invoice totals -500, of which -120
                ' lies outside 11–15, C12MonBs starts at 500. LeeClt12c then sets C12MonOt to 120
                ' and reduces C12MonBs to 380, the part from C12Trn1 11 to 15.
                w12MonBs = w12MonBs * -1
                w12MonOt = 0
                ' w12MonOt must be 0 before this call, because LeeClt12c adds onto it.
                LeeClt12c()
                w("C12MonBs") = w12MonBs
                w("C12MonOt") = w12MonOt
                DtClt12a.AcceptChanges()
            Next
        End If
        DgClt12.DataSource = DtClt12a

        ' Compute sums each column over all rows to give the footer totals.
        w12MonBs = DtClt12a.Compute("Sum(C12MonBs)", "")
        LblMonBs.Text = Format(w12MonBs, "#,##0.00")
        w12MonOt = DtClt12a.Compute("Sum(C12MonOt)", "")
        LblMonOt.Text = Format(w12MonOt, "#,##0.00")
        Me.Refresh()
    End Sub

    Private Sub LeeClt12c()
        Dim x As Decimal
        ' The filter matches the key fields the row was grouped on, except C12Div.
        Dim w As String = "C12Cia=" & w12Cia & " and C12Age=" & w12Age & " and C12Cod=" & w12Clt & " and C12Factura=" & w12Factura

        Dim Q01() As DataRow
        Q01 = DtClt12b.Select(w)
        ' With no match, GetUpperBound(0) is -1 and the loop does not run. w12MonOt stays 0 and
        ' w12MonBs is unchanged.
        For a = 0 To Q01.GetUpperBound(0)
            x = Q01(a).Item("C12MonOt")
            x = x * -1
            w12MonOt = w12MonOt + x
        Next
        w12MonBs = w12MonBs - w12MonOt
    End Sub

    Private Sub ArmaFiltro()
        ' Company 0 yields C12Cia>0, so the filter always begins with a condition and every later
        ' clause can start with " and ".
        If SavCiaNro = 0 Then
            StrFiltro = "C12Cia>0"
        Else
            StrFiltro = "C12Cia=" & SavCiaNro
        End If
        If SavDivNro > 0 Then
            StrFiltro &= " and C12Div=" & SavDivNro
        End If
        If SavAgeNro > 0 Then
            StrFiltro &= " and C12Age=" & SavAgeNro
        End If
        If SavCltNro > 0 Then
            StrFiltro &= " and C12Cod=" & SavCltNro
        End If
        If SavVenNro > 0 Then
            StrFiltro &= " and C12Ven=" & SavVenNro
        End If
        ' The dates are the quoted yyyy-MM-dd texts set by ValidaFeh. Both ends of the range are
        ' inclusive.
        StrFiltro &= " and C12FEmi>='" & SavDes & "' and C12FEmi<='" & SavHas & "'"
    End Sub

    Private Sub LeeInv34()
        ' Two tables appear in the From list, joined by the conditions appended to the filter.
        ' tClt12 is trimmed so the comma follows the name directly.
        StrTabla = tClt12.Trim & ", " & tInv34
        StrCampos = "C12Cia, C12AGE, C12Cod, ((C12Que * 10000000)+C12Fac) as C12Factura, I34Ven, I34Lin, I34Tip, I34Cod, (I34Bru+I34Dc1+I34Dc2) as I34Bru, I34Imv, I34Net"
        ArmaFiltro()
        StrFiltro &= " and I34Cia=C12Cia and I34Age=C12Age and I34Clt=C12Cod and I34Que=C12Que and I34Aut=C12Fac"
        ' One invoice can have several Clt12 rows, so the join repeats each Inv34 line once per
        ' Clt12 row. Grouping by every selected column folds those repeats into one row.
        StrOrden = " Group By C12Cia, C12Age, C12Cod, C12Que, C12Fac, I34Ven, I34Lin, I34Tip, I34Cod, I34Bru, I34Dc1, I34Dc2, I34Imv, I34Net"
        StrOrden &= " Order By C12Cia, C12Age, C12Cod, C12Que, C12Fac"
        DtInv34 = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        ' If there are no movement lines, the I34 columns in the grid keep the zeros set in
        ' LeeClt12a.
        If DtInv34.Rows.Count > 0 Then ArmaDg2()
    End Sub

    Private Sub ArmaDg2()
        For Each w As Object In DtClt12a.Rows
            w12Cia = w("C12Cia")
            w12Age = w("C12Age")
            w12Clt = w("C12Cod")
            w12Factura = w("C12Factura")
            ' This reset gives an invoice with no lines seller 0 instead of the previous invoice's
            ' seller.
            w12Ven = 0
            UbicaInv34()
            w("I34MonA") = w34SiCable
            w("I34MonB") = w34NoCable
            w("I34Iva") = w34Iva
            w("I34Neto") = w34Neto
            w("C12Vende") = w12Ven
            DtClt12a.AcceptChanges()
        Next
        DgClt12.DataSource = DtClt12a
        Me.Refresh()
    End Sub

    Private Sub UbicaInv34()
        Dim w As String = "C12Cia=" & w12Cia & " and C12Age=" & w12Age & " and C12Cod=" & w12Clt & " and C12Factura=" & w12Factura

        ' The totals are cleared for each invoice because the loop below accumulates into them.
        w34SiCable = 0 : w34NoCable = 0 : w34Iva = 0 : w34Neto = 0
        w = "C12Cia=" & w12Cia & " and C12Age=" & w12Age & " and C12Cod=" & w12Clt & " and C12Factura=" & w12Factura
        Dim Linea As Integer
        Dim Bruto As Decimal
        Dim Iva As Decimal
        Dim Neto As Decimal
        Dim Q15() As DataRow
        Q15 = DtInv34.Select(w)
        For a = 0 To Q15.GetUpperBound(0)
            Linea = Q15(a).Item("I34Lin")
            Bruto = Q15(a).Item("I34Bru")
            Iva = Q15(a).Item("I34Imv")
            Neto = Q15(a).Item("I34Net")
            ' The seller is overwritten on every line, so the invoice shows the I34Ven of the last
            ' matching line in DtInv34 order.
            w12Ven = Q15(a).Item("I34Ven")
            If Linea = 518 Or Linea = 588 Then
                w34SiCable = w34SiCable + Bruto
            Else
                w34NoCable = w34NoCable + Bruto
            End If
            w34Iva = w34Iva + Iva
            w34Neto = w34Neto + Neto
        Next
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidarDatos()
    End Sub

    Private Sub TxtAgeNro_DoubleClick(sender As Object, e As EventArgs) Handles TxtAgeNro.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim Ventana As New IN0206a
        Ventana.PrgIn0206a(Nothing)
        ' The lookup returns Nothing when nothing was chosen. Otherwise the box and label are
        ' filled, but SavAgeNro changes only when Buscar validates again.
        If Ventana.RetornoIN0206a IsNot Nothing Then
            TxtAgeNro.Text = Ventana.RetornoIN0206a.I02AGE
            LblAgeNam.Text = Ventana.RetornoIN0206a.I02NAM
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub TxtCltNro_DoubleClick(sender As Object, e As EventArgs) Handles TxtCltNro.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim Ventana As New CC0106b
        Ventana.FactCC0106b(" ")
        ' Same pattern as the agency lookup: the client number takes effect at the next Buscar.
        If Ventana.RetornoCC0106b IsNot Nothing Then
            TxtCltNro.Text = Ventana.RetornoCC0106b.C01COD
            LblCltNam.Text = Ventana.RetornoCC0106b.C01NAML
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub TxtVenNro_DoubleClick(sender As Object, e As EventArgs) Handles TxtVenNro.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim Ventana As New VE0106a
        Ventana.FactVE0106a(0)
        If Ventana.RetornoVE0106a IsNot Nothing Then
            TxtVenNro.Text = Ventana.RetornoVE0106a.V01Cod
            LblVenNam.Text = Ventana.RetornoVE0106a.V01Nom
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub DgClt12_DoubleClick(sender As Object, e As EventArgs) Handles DgClt12.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim xCliente As Integer = 0
        Dim xDocum As String = " "
        Dim xAgencia As Integer = 0
        Dim xAgeNam As String = " "
        Dim xCia As Integer = 0
        Dim xDocNro As Integer = 0
        Dim xCampo As String = "0"

        Dim Ventana As New IN3305a
        If DgClt12.RowCount > 0 Then
            If DgClt12.CurrentRow.Index >= 0 Then
                xAgencia = DgClt12.CurrentRow.Cells("C12AGE").Value
                If xAgencia = SavAgeNro Then
                    xAgeNam = SavAgeNam
                End If
                xCliente = DgClt12.CurrentRow.Cells("C12Cod").Value
                ' The C12Factura text is split into its first digit, the C12Que part, and the
                ' rest, the invoice number. For example, 10002345 gives xDocNro 1 and xCampo
                ' "0002345". Only 1 or 2 opens the IN3305a detail.
                xCampo = DgClt12.CurrentRow.Cells("C12Factura").Value.ToString
                If xCampo.Length > 1 Then
                    xDocNro = xCampo.Substring(0, 1)
                    xCampo = xCampo.Remove(0, 1)
                    If xDocNro = 1 Or xDocNro = 2 Then
                        Ventana.PrgIN3305_Doc(xAgencia, xCliente, xDocNro, xCampo)
                    End If
                End If
            End If
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub TxtAgeNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAgeNro.KeyPress
        Dim w As Char = e.KeyChar
        ' Only digits and backspace pass; anything else is dropped. The validators still handle
        ' empty text by turning it into 0.
        If (w >= "0"c AndAlso w <= "9"c) Or w = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtCltNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCltNro.KeyPress
        Dim w As Char = e.KeyChar
        If (w >= "0"c AndAlso w <= "9"c) Or w = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtVenNro_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtVenNro.KeyPress
        Dim w As Char = e.KeyChar
        If (w >= "0"c AndAlso w <= "9"c) Or w = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        ' The "¬" characters separate the parts of the text given to HojaDeExcel. The first part
        ' is a name built from the form name, I00Hoy, company and division; the second is the
        ' LblTit1 caption.
        Dim xHoja As String = Name & FacDTMem.ww00a.I00Hoy & "_Comisiones_Cia" & SavCiaNro.ToString & "_Div" & SavDivNro.ToString & "¬"
        xHoja &= LblTit1.Text & "¬"

        Dim xMio As New HsUtil.DgToExcel
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DgClt12, xHoja)
        Cursor = Cursors.Default
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing the form ends the ShowDialog call in PrgCC1261b.
        Close()
    End Sub

End Class
