''' <summary>
''' Lets an operator query a company's Clt12 collection records over a date range, optionally
''' narrowed by agency, division, client, transaction and seller, and shows them in a grid with two
''' amount totals. PrgCC1261a fills defaults from shared session data and opens the form modally.
''' The Enter button runs ValidarDatos, which copies each filter box into a Sav field and checks the
''' dates. ArmaDatos then builds the filter through ArmaFiltro, runs one SQL statement and binds the
''' result. The Sav fields and table-name fields are shared state, so the query uses only what the
''' validators last stored. Grid clicks open invoice or document views, and double-clicks on the
''' filter boxes fill them from lookup forms.
''' </summary>
Public Class CC1261a
    Private PrgTitulo As String = ": Consulta Cobranza del Periodo "
    Private DtClt12 As DataTable
    Private DtInv34 As DataTable
    Private DTw As DataTable
    Private Filaw As DataRow
    Private SavIdeNro As Integer
    Private SavCiaNro As Integer
    Private SavDivNro As Integer
    Private SavCltNro As Integer = 0
    Private SavAgeNro As Integer = 0
    Private SavTrnNro As Integer = 0
    Private SavVenNro As Integer = 0
    Private SavDes As String = ""
    Private SavHas As String = ""
    Private w12Trn1 As Integer
    Private w12MonBs As Decimal
    Private w12MonOt As Decimal
    Private w12Cia As Integer
    Private w12Age As Integer
    Private w12Clt As Integer
    Private w12Factura As Integer
    Private w12Ven As Integer
    Private w34SiCable As Decimal
    Private w34NoCable As Decimal
    Private w34Iva As Decimal
    Private w34Neto As Decimal
    Private FechaHasta As Date = Date.Now
    Private FechaDesde As Date = Date.Now

    Private CanReg As Integer
    Private In49 As Boolean = False
    Private HayError As Boolean = False
    Private TxtError As String

    Private StrLibre As String
    Private StrTabla As String
    Private StrCampos As String
    Private StrFiltro As String
    Private StrOrden As String

    ''' <summary>
    ''' Each table name ends in a space so it can be joined straight onto the next SQL keyword or
    ''' alias; Cargar_Tablas may add a prefix to it.
    ''' </summary>
    Private tClt01 As String = "Clt01 "
    Private tClt11 As String = "Clt11 "
    Private tClt12 As String = "Clt12 "
    Private tInv02 As String = "Inv02Age "
    Private tInv05 As String = "Inv05Trn "
    Private tInv34 As String = "Inv34Mov "
    Private tVen01 As String = "Ven01 "

    ''' <summary>
    ''' Entry point for the form. Company, agency and division come from session memory, and the
    ''' client, transaction and seller boxes start blank, which the validators read as no filter.
    ''' </summary>
    Public Sub PrgCC1261a()
        Me.Text = Me.Name + ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        PrgTitulo = Me.Name & PrgTitulo
        Cargar_Tablas()
        SavCiaNro = SaguFact.FacDTMem.ww01a.I01Cia
        SavAgeNro = SaguFact.FacDTMem.ww02a.I02Age
        SavDivNro = SaguFact.FacDTMem.wwD01.D01Nro
        TxtAgeNro.Text = SavAgeNro
        TxtDivNro.Text = SavDivNro
        LblCiaNam.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        TxtCltNro.Text = ""
        TxtTrnNro.Text = ""
        TxtVenNro.Text = ""
        ' Proposes the whole previous month. From the 15th, one month back lands on the 15th,
        ' adding -14 days reaches the 1st, and FechaHasta adds one month and subtracts a day,
        ' giving that month's last day.
        FechaDesde = Date.Now
        FechaDesde = FechaDesde.AddMonths(-1)
        CanReg = FechaDesde.Day
        If CanReg > 1 Then
            CanReg = (CanReg - 1) * -1
            FechaDesde = FechaDesde.AddDays(CanReg)
        End If
        FechaHasta = FechaDesde.AddMonths(1)
        FechaHasta = FechaHasta.AddDays(-1)
        DateDesde.Value = FechaDesde
        DateHasta.Value = FechaHasta
        Me.ShowDialog()

    End Sub

    Private Sub Cargar_Tablas()

        ' When parCualMotor is "3", each table name is qualified with the trimmed P01LInvD value
        ' plus a dot; otherwise the bare names are used. It runs before any query is built.
        If SaguFact.Conex.parCualMotor = "3" Then
            tClt01 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tClt01
            tClt11 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tClt11
            tClt12 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tClt12
            tInv02 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02
            tInv05 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv05
            tInv34 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34
            tVen01 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tVen01
        End If

    End Sub

    Private Sub CC1261a_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Show()
    End Sub

#Region "Validaciones"
    Private Sub ValidarDatos()
        Cursor = Cursors.WaitCursor
        Refresh()
        '
        HayError = False
        ' Each step runs only while HayError is still false. Here only ValidaFeh sets it, so
        ' ArmaDatos is skipped when the dates are reversed.
        If Not HayError Then ValidaAge()
        If Not HayError Then ValidaDiv()
        If Not HayError Then ValidaClt()
        If Not HayError Then ValidaTrn()
        If Not HayError Then ValidaVen()
        If Not HayError Then ValidaFeh()
        If Not HayError Then ArmaDatos()

        Cursor = Cursors.Default

    End Sub

    Private Sub ValidaAge()
        ' All five validators follow this rule: an empty box gives 0, and a box holding 0 is
        ' cleared. ArmaFiltro then treats 0 as no filter.
        SavAgeNro = 0
        If TxtAgeNro.Text.Length > 0 Then
            SavAgeNro = TxtAgeNro.Text
        End If
        If SavAgeNro = 0 Then TxtAgeNro.Text = ""
    End Sub

    Private Sub ValidaDiv()
        SavDivNro = 0
        If TxtDivNro.Text.Length > 0 Then
            SavDivNro = TxtDivNro.Text
        End If
        If SavDivNro = 0 Then TxtDivNro.Text = ""
    End Sub

    Private Sub ValidaClt()
        SavCltNro = 0
        If TxtCltNro.Text.Length > 0 Then
            SavCltNro = TxtCltNro.Text
        End If
        If SavCltNro = 0 Then TxtCltNro.Text = ""
    End Sub

    Private Sub ValidaTrn()
        SavTrnNro = 0
        If TxtTrnNro.Text.Length > 0 Then
            SavTrnNro = TxtTrnNro.Text
        End If
        If SavTrnNro = 0 Then TxtTrnNro.Text = ""
    End Sub

    Private Sub ValidaVen()
        SavVenNro = 0
        If TxtVenNro.Text.Length > 0 Then
            SavVenNro = TxtVenNro.Text
        End If
        If SavVenNro = 0 Then TxtVenNro.Text = ""
    End Sub

    Private Sub ValidaFeh()
        FechaDesde = DateDesde.Value.Date
        FechaHasta = DateHasta.Value.Date
        ' The fixed-width yyyy-MM-dd form makes string order match date order. The comparison
        ' below and the quoted date literals in ArmaFiltro both depend on it.
        SavDes = String.Format("{0:yyyy-MM-dd}", FechaDesde)
        SavHas = String.Format("{0:yyyy-MM-dd}", FechaHasta)
        '
        If SavDes > SavHas Then
            TxtError = " Fecha DESDE mayor que Fecha HASTA "
            HayError = True
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
#End Region

    Private Sub ArmaDatos()
        ' ArmaFiltro must run first, because StrFiltro is appended after the seller join and
        ' refers to its aliases.
        ArmaFiltro()
        '
        StrLibre = "With "
        ' SonBs takes the amount of each Clt12 row whose transaction has I05Cor from 11 to 16
        ' inclusive, and SonOt takes the rest. The Coalesce calls below turn a missing match into
        ' 0, so a row matching neither CTE shows 0 in both columns.
        StrLibre &= "SonBs as(Select C12IdeR, C12IdeR1, C12Trn, C12Mon as C12MonBs From " & tClt12
        StrLibre &= "Inner Join " & tInv05 & "On I05Trn=C12Trn And I05Cor >=11 and I05Cor<=16), "
        '
        StrLibre &= "SonOt as(Select C12IdeR, C12IdeR1, C12Trn, C12Mon as C12MonOt From " & tClt12
        StrLibre &= "Inner Join " & tInv05 & "On I05Trn=C12Trn And (I05Cor <11 or I05Cor>16)), "
        '
        StrLibre &= "SonFa as(Select C11IdeR, C11Seq, C11Ven, C11Net From " & tClt11 & "Where C11Seq=0) "
        '
        StrLibre &= "Select a.C12IdeR, a.C12IdeR1, a.C12Cia, a.C12AGE, a.C12Cod, "
        ' C12Factura packs two fields: C12Que times 10,000,000 plus C12Fac. For example, Que 2 and
        ' Fac 15 give 20000015. DgClt12_DoubleClick splits this back by its first digit.
        StrLibre &= "a.C12FEmi, a.C12Div, ((a.C12Que * 10000000)+a.C12Fac) as C12Factura, a.C12Trn, a.C12Ven, "
        ' V01Vende is the seller code digits, a hyphen and the name. It stays null when no Ven01
        ' row matches the company and SonFa seller.
        StrLibre &= "Concat(Digits(v.V01Cod), Concat('-', V01Nom)) as V01Vende, "
        StrLibre &= "a.C12Mon, Coalesce(s1.C12MonBs, 0) as C12MonBs, "
        StrLibre &= "Coalesce(s2.C12MonOt, 0) as C12MonOt, s3.C11Net "
        StrLibre &= "From " & tClt12 & "a "
        StrLibre &= "Left Join SonBs s1 on s1.C12Ider = a.C12IdeR and s1.C12Ider1 = a.C12IdeR1 "
        StrLibre &= "Left Join SonOt s2 on s2.C12Ider = a.C12IdeR and s2.C12Ider1 = a.C12IdeR1 "
        StrLibre &= "Left Join SonFa s3 on s3.C11Ider = a.C12IdeR "
        StrLibre &= "Left Join " & tVen01 & "v on v.V01Cia = a.C12Cia and v.V01Cod = s3.C11Ven " & StrFiltro
        StrLibre &= " Order By C12Cia, C12Age, C12Cod, C12Div, C12Que, C12Fac, C12Trn "
        '
        DtClt12 = SaguFact.Conex.LeerLibre(StrLibre)
        ' Only columns defined on the grid are shown. Other handlers read cells by the names
        ' C12AGE, C12Cod and C12Factura, so those columns must exist there.
        DgClt12.AutoGenerateColumns = False
        DgClt12.DataSource = DtClt12
        '
        CanReg = DtClt12.Rows.Count
        TxtCanReg.Text = "Reg.: " & CanReg
        ' An empty result still replaces the grid's data source and record count, and the total
        ' labels are reset to zero.
        If DtClt12.Rows.Count < 1 Then
            LblMonBs.Text = Format(0D, "#,##0.00")
            LblMonOt.Text = Format(0D, "#,##0.00")
            TxtError = "NO Hay datos para Mostrar "
            HayError = True
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' Compute sums over every row of the result. The Coalesce in the query keeps these two
            ' columns free of nulls.
            w12MonBs = DtClt12.Compute("Sum(C12MonBs)", "")
            LblMonBs.Text = Format(w12MonBs, "#,##0.00")
            '
            w12MonOt = DtClt12.Compute("Sum(C12MonOt)", "")
            LblMonOt.Text = Format(w12MonOt, "#,##0.00")
        End If

    End Sub

    Private Sub LeeClt12a()

    End Sub

    Private Sub LeeClt12b()

    End Sub

    Private Sub ArmaFiltro()
        ' The company is always filtered, and the other fields are added only when above 0. A
        ' seller condition compares s3.C11Ven, so rows with no SonFa match drop out when a seller
        ' is given. Both date bounds are inclusive.
        StrFiltro = "Where C12Cia = " & SavCiaNro
        If SavDivNro > 0 Then
            StrFiltro &= " and a.C12Div = " & SavDivNro
        End If
        If SavAgeNro > 0 Then
            StrFiltro &= " and a.C12Age = " & SavAgeNro
        End If
        If SavCltNro > 0 Then
            StrFiltro &= " and a.C12Cod = " & SavCltNro
        End If
        If SavTrnNro > 0 Then
            StrFiltro &= " and a.C12Trn = " & SavTrnNro
        End If
        If SavVenNro > 0 Then
            StrFiltro &= " and s3.C11Ven = " & SavVenNro
        End If
        StrFiltro &= " and a.C12FEmi>='" & SavDes & "' and a.C12FEmi<='" & SavHas & "'"

    End Sub

    Private Sub Ver_Factura(pIde As Integer)

        Cursor = Cursors.WaitCursor
        ' Opens the invoice view for the given C12IdeR, passing 0 as the second argument.
        Dim VerFactura As New CC1105a
        VerFactura.PrgCC1105b(pIde, 0)
        Cursor = Cursors.Default

    End Sub

    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        LblTxt.Text = ""
        ValidarDatos()
    End Sub

    ''' <summary>
    ''' Only digits and Backspace pass through. Any other key is marked handled and is discarded.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCltNro.KeyPress, TxtAgeNro.KeyPress, TxtDivNro.KeyPress, TxtDivNro.KeyPress, TxtVenNro.KeyPress
        Dim Abc As Char = e.KeyChar
        'A=65 a=97 Z=90 z=122
        If (Abc >= "0"c AndAlso Abc <= "9"c) Or Abc = ChrW(Keys.Back) Then 'Numeros
            e.Handled = False
            Return
        End If
        e.Handled = True
    End Sub

    Private Sub TxtAgeNro_DoubleClick(sender As Object, e As EventArgs) Handles TxtAgeNro.DoubleClick

        Cursor = Cursors.WaitCursor
        ' The lookup handlers share one pattern: open a selection form and copy the returned code
        ' only if a selection came back. The box is otherwise left unchanged.
        Dim In02 As New IN0206a()
        In02.PrgIn0206a(Nothing)
        If Not In02.RetornoIN0206a Is Nothing Then
            TxtAgeNro.Text = In02.RetornoIN0206a.I02AGE
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub TxtCltNro_DoubleClick(sender As Object, e As EventArgs) Handles TxtCltNro.DoubleClick

        Cursor = Cursors.WaitCursor
        Dim CC01b As New CC0106b()
        CC01b.FactCC0106b(" ")
        If Not CC01b.RetornoCC0106b Is Nothing Then
            TxtCltNro.Text = CC01b.RetornoCC0106b.C01COD
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub TxtTrnNro_DoubleClick(sender As Object, e As EventArgs) Handles TxtTrnNro.DoubleClick

        Cursor = Cursors.WaitCursor
        ' These fixed arguments are passed to the transaction lookup as they stand.
        Dim vRango As String = "3"
        Dim vDocum As String = "2"
        Dim IN05 As New IN0506b()
        IN05.PrgIN0506b(vRango, vDocum)
        If Not IN05.RetornoIN0506b Is Nothing Then
            TxtTrnNro.Text = IN05.RetornoIN0506b.I05Trn
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub TxtVenNro_DoubleClick(sender As Object, e As EventArgs) Handles TxtVenNro.DoubleClick

        Cursor = Cursors.WaitCursor
        Dim VE2 As New VE0106a()
        VE2.FactVE0106a(0)
        If Not VE2.RetornoVE0106a Is Nothing Then
            TxtVenNro.Text = VE2.RetornoVE0106a.V01Cod
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub DgClt12_DoubleClick(sender As Object, e As EventArgs) Handles DgClt12.DoubleClick
        Cursor = Cursors.WaitCursor
        Dim xClt As Integer = 0
        Dim xCltRS As String = " "
        Dim xAge As Integer = 0
        Dim xAgeRS As String = " "
        Dim w01Cod As Integer = 0
        Dim w02Cod As Integer = 0
        Dim vIde As String = "0"
        '
        Dim In3305 As New IN3305a
        '
        If DgClt12.RowCount > 0 Then
            If DgClt12.CurrentRow.Index >= 0 Then
                Cursor = Cursors.WaitCursor
                xAge = DgClt12.CurrentRow.Cells("C12AGE").Value
                xClt = DgClt12.CurrentRow.Cells("C12Cod").Value
                ' The packed number is split after its first digit. For 20000015, w01Cod becomes 2
                ' and vIde "0000015". Only codes 1 and 2 open PrgIN3305_Doc with the row's agency
                ' and client, and a one-character value is ignored.
                vIde = DgClt12.CurrentRow.Cells("C12Factura").Value.ToString
                If vIde.Length > 1 Then
                    w01Cod = vIde.Substring(0, 1)
                    vIde = vIde.Remove(0, 1)
                    If w01Cod = 1 Or w01Cod = 2 Then
                        In3305.PrgIN3305_Doc(xAge, xClt, w01Cod, vIde)
                    End If
                End If
            End If
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Applies the same digit-only rule, and also covers TxtTrnNro.
    ''' </summary>
    Private Sub SoloNros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCltNro.KeyPress, TxtTrnNro.KeyPress, TxtAgeNro.KeyPress, TxtVenNro.KeyPress
        Dim Abc As Char = e.KeyChar
        'A=65 a=97 Z=90 z=122
        If (Abc >= "0"c AndAlso Abc <= "9"c) Or Abc = ChrW(Keys.Back) Then 'Numeros
            e.Handled = False
            Return
        End If
        e.Handled = True
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        '
        Dim Titulo As String = (Me.Name + SaguFact.FacDTMem.ww00a.I00Hoy + "_Comisiones_Cia" + SavCiaNro.ToString + "_Div" + SavDivNro.ToString + "¬")
        Titulo &= LblTit1.Text & "¬"
        Dim MiExcel As New HsUtil.DgToExcel
        MiExcel.HojaDeExcel(SaguFact.Conex.parSistema, DgClt12, Titulo)
        '
        Cursor = Cursors.Default
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub DgClt12_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgClt12.CellClick
        If DgClt12.RowCount > 0 Then
            Dim col As Integer = e.ColumnIndex
            ' A negative index means a row or column header was clicked, and this check excludes it.
            If col > 0 AndAlso e.RowIndex >= 0 Then
                Dim colName As String = DgClt12.Columns(col).Name.Trim.ToUpper
                If colName = "C12FACTURA" Then
                    ' Only clicks in the C12Factura column open the invoice. The id is read from
                    ' the bound data row's C12IdeR, not from a grid cell, so that column need not
                    ' be shown.
                    SavIdeNro = DgClt12.CurrentRow.DataBoundItem("C12IdeR")
                    Ver_Factura(SavIdeNro)
                Else

                End If
            Else

            End If
        Else

        End If

    End Sub

End Class
