' Builds and shows a summary of product sales per company and type, optionally split by agency and
' by line, comparing a chosen date range with the same range one and two years earlier.
' AnalisisDeVentas2707a prepares the table names, the company and the default dates, then opens
' the form modally. Each search, whether from the button or either checkbox, runs Valida_Todo. It
' reads the filter boxes into the Sav fields, derives the three date ranges, and assembles one SQL
' text in strLibre through Arma_Total_1, Arma_Total_With and Arma_Filtro before Mostrar_DG runs
' it. The builders share the Str fields as scratch space, so the order of their calls matters.
Imports LanmedexFact
Imports LanmedexFact.SegLanmedex
Imports LanmedexFact.FacDTMem

Public Class IN2707a
    Private PrgTitulo As String = " IN2707a - Analisis Resumido de Venta de Productos "
    Private ww27w As ClInv27w = Nothing
    Private Dt27 As DataTable = Nothing
    Private SavCia As Integer
    Private SavCiaNam As String = " "
    Private SavAge As Integer
    Private SavTip As Integer
    Private SavCom As Integer
    Private SavLin As Integer

    Private SavDes1 As String = ""
    Private SavHas1 As String = ""
    Private SavDes2 As String = ""
    Private SavHas2 As String = ""
    Private SavDes3 As String = ""
    Private SavHas3 As String = ""

    Private FechaWrk As Date
    Private Dias As Integer
    Private Mese As Integer

    Private HayError As Boolean = False
    Private TxtError As String
    Private StrTabla As String
    Private StrCampos As String
    Private StrFiltrx As String
    Private StrFiltro As String
    Private strLibre As String = ""
    Private StrOrden As String

    Private StrAge As String
    Private StrLin As String
    Private StrJoi As String

    Private I27Opera As String
    Private I27Desde As String
    Private I27Hasta As String

    Private wCant1 As Integer
    Private wMonB1 As Decimal
    Private wMonD1 As Decimal

    Private wCant2 As Integer
    Private wMonB2 As Decimal
    Private wMonD2 As Decimal

    Private wCant3 As Integer
    Private wMonB3 As Decimal
    Private wMonD3 As Decimal

    Private wCualMenu As String = ""

    ''' <summary>
    ''' Each table name ends in a space so the SQL text can append an alias or keyword straight
    ''' after it; under motor 3 the names also get the library prefix from Wp01a.
    ''' </summary>
    Private tInv01c As String = "INV01Cia "
    Private tInv02a As String = "INV02Age "
    Private tInv10t As String = "INV10TIP "
    Private tInv11l As String = "INV11LIN "
    Private tInv20p As String = "INV20PRD "
    Private tInv21f As String = "INV21FAB "
    Private tInv34m As String = "INV34MOV "

    Public Sub AnalisisDeVentas2707a()
        Me.Text = Name & ", Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ",   Nivel: " & SegLanmedex.Wp03a.P03aNIV

        If Conex.parCualMotor = 3 Then
            tInv01c = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv01c
            tInv02a = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv10t = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv10t
            tInv11l = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv11l
            tInv20p = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv20p
            tInv21f = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv34m = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv34m
        End If

        SavCia = FacDTMem.ww01a.I01Cia
        SavCiaNam = FacDTMem.ww01a.I01Nom.Trim
        LblCia.Text = SavCiaNam

        ' The default HASTA is the last day of the month before today. For example, if I00Hoy is
        ' 2024-03-15, the text becomes 2024-03-01, and going back one day gives 2024-02-29.
        FechaWrk = FacDTMem.ww00a.I00Hoy
        SavHas1 = Format(FechaWrk, "yyyy-MM-dd")
        SavHas1 = SavHas1.Substring(0, 8) & "01"
        FechaWrk = SavHas1
        FechaWrk = FechaWrk.AddDays(-1)
        DateHasta.Value = FechaWrk
        SavHas1 = Format(FechaWrk, "yyyy-MM-dd")

        ' The default DESDE is day 1 of month I01Pmm in HASTA's year. If that falls after HASTA,
        ' it moves back a year: with HASTA 2024-02-29 and I01Pmm 04, 2024-04-01 becomes
        ' 2023-04-01. The yyyy-MM-dd text compares in date order.
        SavDes1 = SavHas1.Substring(0, 5) & FacDTMem.ww01a.I01Pmm & "-01"
        FechaWrk = SavDes1
        If SavDes1 > SavHas1 Then FechaWrk = FechaWrk.AddYears(-1)
        DateDesde.Value = FechaWrk
        SavDes1 = Format(FechaWrk, "yyyy-MM-dd")

        ' Modal: the method returns only when the form closes, and nothing is queried until a
        ' search or checkbox event fires.
        ShowDialog()
    End Sub

    Private Sub Valida_Todo()
        Valida_Tip()
        Valida_Age()
        Valida_Lin()
        CalcularFechas()

        ' The ISO text sorts like the dates, so DESDE must be strictly earlier than HASTA; equal
        ' dates are rejected too.
        If SavDes1 < SavHas1 Then

            Arma_Total_1()
            Mostrar_DG()
        Else
            TxtError = " La Fecha DESDE es MAYOR a la Fecha HASTA. Corrija e intente de nuevo. "
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Valida_Tip()
        SavTip = 0
        If Not TxtTip.Text.Length = 0 Then
            ' SoloNumeros_KeyPress lets only digits and backspace through when typing; text that
            ' is not a number leaves the value at 0. MaxLength keeps the value to two digits.
            Integer.TryParse(TxtTip.Text, SavTip)
        End If
    End Sub

    Private Sub Valida_Age()
        SavAge = 0
        If Not TxtAge.Text.Length = 0 Then
            Integer.TryParse(TxtAge.Text, SavAge)
        End If
    End Sub

    Private Sub Valida_Lin()
        SavLin = 0
        If Not TxtLin.Text.Length = 0 Then
            Integer.TryParse(TxtLin.Text, SavLin)
        End If
        ' A line filter wipes the commission box, so SavCom stays 0 and Arma_Filtro never combines
        ' a line with a commission filter.
        If SavLin > 0 Then TxtComm.Text = ""
        SavCom = 0
        If Not TxtComm.Text.Length = 0 Then
            Integer.TryParse(TxtComm.Text, SavCom)
        End If
    End Sub

    ''' <summary>
    ''' Period 1 is the chosen range; periods 2 and 3 shift both ends back one and two years.
    ''' AddYears turns 29 February into 28 February. Each label shows only the month and year of its
    ''' range's end.
    ''' </summary>
    Private Sub CalcularFechas()

        FechaWrk = DateDesde.Value.Date
        SavDes1 = Format(FechaWrk, "yyyy-MM-dd")
        FechaWrk = DateHasta.Value.Date
        SavHas1 = Format(FechaWrk, "yyyy-MM-dd")
        LblDat1.Text = Format(FechaWrk, "MMM-yyyy")

        FechaWrk = DateDesde.Value.Date
        FechaWrk = FechaWrk.AddYears(-1)
        SavDes2 = Format(FechaWrk, "yyyy-MM-dd")
        FechaWrk = DateHasta.Value.Date
        FechaWrk = FechaWrk.AddYears(-1)
        SavHas2 = Format(FechaWrk, "yyyy-MM-dd")
        LblDat2.Text = Format(FechaWrk, "MMM-yyyy")

        FechaWrk = DateDesde.Value.Date
        FechaWrk = FechaWrk.AddYears(-2)
        SavDes3 = Format(FechaWrk, "yyyy-MM-dd")
        FechaWrk = DateHasta.Value.Date
        FechaWrk = FechaWrk.AddYears(-2)
        SavHas3 = Format(FechaWrk, "yyyy-MM-dd")
        LblDat3.Text = Format(FechaWrk, "MMM-yyyy")
    End Sub

    ''' <summary>
    ''' The query is one statement: three named subqueries TEjr1..TEjr3, one per period, followed by
    ''' a Select that joins them. Each Arma_Total_With call overwrites StrCampos, StrFiltrx and
    ''' StrOrden, so its result must be appended before the next call.
    ''' </summary>
    Private Sub Arma_Total_1()
        strLibre = "With "

        Arma_Total_With(1, SavDes1, SavHas1)
        strLibre &= "TEjr1 As " & StrCampos & StrFiltrx & StrOrden & ", " 'Cierra primer With
        Arma_Total_With(2, SavDes2, SavHas2)
        strLibre &= "TEjr2 As " & StrCampos & StrFiltrx & StrOrden & ", "
        Arma_Total_With(3, SavDes3, SavHas3)
        strLibre &= "TEjr3 As " & StrCampos & StrFiltrx & StrOrden & " "

        Arma_Filtro()

        ' With a checkbox ticked, the agency or line column is replaced by a constant 0, which
        ' collapses that level of the breakdown.
        StrAge = ", I02Age"
        If CkAge.Checked Then StrAge = ", 0 as I34Age "
        StrLin = ", I11Lin"
        If CkLin.Checked Then StrLin = ", 0 as I21Lin "

        strLibre &= "Select I01Cia, I10Tip" & StrAge & StrLin & ", Coalesce(s1.I34Cant1, 0) As I34Cant1, Coalesce(s1.I34NetBs1, 0) As I34NetBs1, Coalesce(s1.I34NetUs1, 0) As I34NetUs1, Coalesce(s2.I34Cant2, 0) As I34Cant2, Coalesce(s2.I34NetBs2, 0) As I34NetBs2, Coalesce(s2.I34NetUs2, 0) As I34NetUs2, Coalesce(s3.I34Cant3, 0) As I34Cant3, Coalesce(s3.I34NetBs3, 0) As I34NetBs3, Coalesce(s3.I34NetUs3, 0) As I34NetUs3, Concat(Digits(I10Tip), Concat('-', SubStr(I10Nam, 1, 3))) as I10Ini, "
        If Not CkAge.Checked Then
            strLibre &= "Concat(Digits(I02Age), Concat('-', SubStr(I02Nam, 1, 3))) as I02Ini, "
        Else
            strLibre &= "' ' as I02Ini, "
        End If
        If Not CkLin.Checked Then
            strLibre &= "Trim(I11Nam) as I11Nam, I11Cmt "
        Else
            strLibre &= "' ' as I11Nam, 0 as I11Cmt "
        End If
        strLibre &= "From " & tInv01c & "a "
        ' These joins carry no link to the company row except through c and e. The result is every
        ' type, and every agency and line when they are included, for the company, and each
        ' combination is then matched against the period totals.
        strLibre &= "Left Join " & tInv10t & "b On b.I10Tip > 0 "
        If Not CkAge.Checked Then strLibre &= "Left Join " & tInv02a & "c On c.I02Cia=a.I01Cia "
        If Not CkLin.Checked Then
            strLibre &= "Left Join " & tInv11l & "d On d.I11Lin>0 "
            strLibre &= "Left Join " & tInv21f & "e On e.I21Cia=a.I01Cia And e.I21Tip=b.I10Tip And e.I21Lin=d.I11Lin And e.I21Sor=0 "
        End If

        ' StrAge and StrLin are reused here as join conditions; the @ marks the period number that
        ' is filled in below.
        StrAge = " And s@.I34Age=c.I02Age"
        If CkAge.Checked Then StrAge = ""
        StrLin = " And s@.I21Lin=d.I11Lin"
        If CkLin.Checked Then StrLin = ""

        ' For period 1 this becomes "Left Join TEjr1 s1 On s1.I34Cia=a.I01Cia And
        ' s1.I34Tip=b.I10Tip ..."; period totals that are missing come out as 0 through the
        ' Coalesce in the Select.
        StrJoi = "Left Join TEjr@ s@ On s@.I34Cia=a.I01Cia And s@.I34Tip=b.I10Tip " & StrAge & StrLin & " "
        StrCampos = StrJoi.Replace("@", "1")
        strLibre &= StrCampos
        StrCampos = StrJoi.Replace("@", "2")
        strLibre &= StrCampos
        StrCampos = StrJoi.Replace("@", "3")
        strLibre &= StrCampos

        strLibre &= StrFiltro

        ' The grouping columns are set once more, and the Order By at the end relies on these same
        ' values.
        StrAge = ", I02Age "
        If CkAge.Checked Then StrAge = ""
        StrLin = ", I11Lin "
        If CkLin.Checked Then StrLin = ""
        strLibre &= "Group By I01Cia, b.I10Tip " & StrAge & StrLin & ", s1.I34Cant1, s1.I34NetBs1, s1.I34NetUs1, s2.I34Cant2, s2.I34NetBs2, s2.I34NetUs2, s3.I34Cant3, s3.I34NetBs3, s3.I34NetUs3, I10Nam"

        If Not CkAge.Checked Then
            strLibre &= ", I02Nam"
        End If
        If Not CkLin.Checked Then
            strLibre &= ", I11Nam, I11Cmt"
        End If
        strLibre &= " Order By I01Cia, I10Tip" & StrAge & StrLin
    End Sub

    ''' <summary>
    ''' Builds the pieces of one period's subquery, grouped by company and type, plus agency and
    ''' line unless their checkbox is ticked. Arma_Total_1 joins the pieces as StrCampos &amp;
    ''' StrFiltrx &amp; StrOrden, and StrOrden closes the parenthesis that StrCampos opens.
    ''' </summary>
    Private Sub Arma_Total_With(pNro As Integer, pDes As String, pHas As String)

        StrAge = ", I34Age"
        If CkAge.Checked Then StrAge = ""

        StrLin = ", I21Lin"
        If CkLin.Checked Then StrLin = ""

        StrCampos = "(Select I34Cia, " &
                        "I34Tip" & StrAge & StrLin & ", " &
                        "Sum(I34Can) as I34Cant@, " &
                        "Sum(I34Bru+I34Dc1+I34Dc2) as I34NetBs@, " &
                        "Sum(I34BruD+I34Dc1D+I34Dc2D) as I34NetUs@ " &
                    "From " & tInv34m
        ' The @ becomes the period number, so pNro 2 yields the columns I34Cant2, I34NetBs2 and
        ' I34NetUs2 that the outer Select and the joins refer to.
        StrCampos = StrCampos.Replace("@", pNro.ToString)

        ' The I21 join supplies I21Lin. Without it neither the line grouping nor the SavLin filter
        ' would have a column to use; ticking CkLin clears TxtLin, so SavLin is 0 whenever the
        ' join is skipped.
        If Not CkLin.Checked Then StrCampos &= "Left Join " & tInv21f & "On I21Cia=I34Cia and I21Tip=I34Tip and I21Cod=I34Cod and I21Prv=I34Prv and I21Sor=0 "

        StrFiltrx = "Where I34Cia = " & SavCia
        If SavTip > 0 Then StrFiltrx &= " And I34Tip = " & SavTip
        If SavAge > 0 Then StrFiltrx &= " And I34Age = " & SavAge
        If SavLin > 0 Then StrFiltrx &= " And I21Lin = " & SavLin
        ' Both ends of the range are inclusive and are compared as yyyy-MM-dd text.
        StrFiltrx &= " and I34Feh>='" & pDes & "' and I34Feh<='" & pHas & "' "
        StrOrden = "Group By I34Cia, I34Tip" & StrAge & StrLin & ")"

    End Sub

    ''' <summary>
    ''' Company, type, agency, line and commission are applied to the outer Select; a value of 0 in
    ''' any of them means no filter on that column.
    ''' </summary>
    Private Sub Arma_Filtro()

        StrFiltro = "Where I01Cia=" & SavCia
        If SavTip > 0 Then StrFiltro &= " And I10Tip=" & SavTip
        If SavAge > 0 Then StrFiltro &= " And I02Age=" & SavAge
        If SavLin > 0 Then StrFiltro &= " And I11Lin=" & SavLin
        If SavCom > 0 Then StrFiltro &= " And I11cmt=" & SavCom
        ' Drops combinations that have no quantity in any of the three periods, so type, agency
        ' and line rows with no sales are left out.
        StrFiltro &= " And (s1.I34Cant1<>0 Or s2.I34Cant2<>0 Or s3.I34Cant3<>0) "

    End Sub

    Private Sub Mostrar_DG()

        Cursor = Cursors.WaitCursor
        Dt27 = Conex.LeerLibre(strLibre)
        LblCanReg.Text = "Registris: " & Dt27.Rows.Count
        ' Only the columns defined on DG27 in the designer are shown; the table can hold more
        ' columns than the grid displays.
        DG27.AutoGenerateColumns = False
        DG27.DataSource = Dt27

        wCant1 = 0
        wMonB1 = 0
        wMonD1 = 0
        wCant2 = 0
        wMonB2 = 0
        wMonD2 = 0
        wCant3 = 0
        wMonB3 = 0
        wMonD3 = 0
        ' Sum over an empty table yields DBNull, which cannot be added, so the totals stay 0 when
        ' there are no rows.
        If Dt27.Rows.Count > 0 Then
            wCant1 += Dt27.Compute("Sum(I34Cant1)", "")
            wMonB1 += Dt27.Compute("Sum(I34NetBs1)", "")
            wMonD1 += Dt27.Compute("Sum(I34NetUs1)", "")
            wCant2 += Dt27.Compute("Sum(I34Cant2)", "")
            wMonB2 += Dt27.Compute("Sum(I34NetBs2)", "")
            wMonD2 += Dt27.Compute("Sum(I34NetUs2)", "")
            wCant3 += Dt27.Compute("Sum(I34Cant3)", "")
            wMonB3 += Dt27.Compute("Sum(I34NetBs3)", "")
            wMonD3 += Dt27.Compute("Sum(I34NetUs3)", "")
        End If

        LblMonB1.Text = Format(wMonB1, "N2")
        LblMonD1.Text = Format(wMonD1, "N2")
        LblMonB2.Text = Format(wMonB2, "N2")
        LblMonD2.Text = Format(wMonD2, "N2")
        LblMonB3.Text = Format(wMonB3, "N2")
        LblMonD3.Text = Format(wMonD3, "N2")
        Cursor = Cursors.Default

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Valida_Todo()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        Dim pHoja As String = Name & "-Ventas¬"
        Dim DgExcel As New HsUtil.DgToExcel
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DG27, pHoja)
        Cursor = Cursors.Default
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtLin.KeyPress, TxtComm.KeyPress, TxtTip.KeyPress, TxtAge.KeyPress
        Dim CarEntra As Char = e.KeyChar
        If (CarEntra >= "0"c AndAlso CarEntra <= "9"c) Or CarEntra = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Ticking the box clears and locks the agency box, so SavAge becomes 0 and no agency filter
    ''' refers to the agency join, which is then left out. The query reruns at once.
    ''' </summary>
    Private Sub CkAge_CheckStateChanged(sender As Object, e As EventArgs) Handles CkAge.CheckStateChanged
        If CkAge.Checked Then
            TxtAge.Enabled = False
            TxtAge.Text = ""
        Else
            TxtAge.Enabled = True
        End If
        Valida_Todo()
    End Sub

    ''' <summary>
    ''' The same applies to line and commission, because the commission filter needs I11Cmt from the
    ''' line join that is skipped when the box is ticked.
    ''' </summary>
    Private Sub CkLin_CheckStateChanged(sender As Object, e As EventArgs) Handles CkLin.CheckStateChanged
        If CkLin.Checked Then
            TxtLin.Enabled = False
            TxtLin.Text = ""
            TxtComm.Enabled = False
            TxtComm.Text = ""
        Else
            TxtLin.Enabled = True
            TxtComm.Enabled = True
        End If
        Valida_Todo()
    End Sub

End Class
