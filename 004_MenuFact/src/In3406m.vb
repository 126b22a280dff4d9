' Builds a twelve-month sales summary per agency and type from the movements table, shows it in a
' grid with column totals, and opens a detail view for a clicked row. FactIn3406m fills the header
' labels, prefixes the table names, sets the default date range and shows the form modally.
' Searching runs ValidarDatos, which reads the filters, checks the dates, fills ArrFeh with month
' slots, builds the SQL in Arma_Sel_Meses, runs it, sums the columns and formats the grid. These
' steps share class fields (ArrFeh, SavFehDes, SavFehHas, StrLibre, DTw, TotVta), so they must run
' in that order.
Imports SaguFact

Public Class In3406m
    Dim PrgTitulo As String = "Resumen Analisis Situacional"
    Dim FechaHoy As Date
    Dim DTw As DataTable = Nothing
    Dim Dr As DataRow
    Dim SavCia, SavAge, SavTip As Integer
    Dim FechaInicioContable, FechaFinalContable, WrkFeh As Date
    ''' <summary>
    ''' Rows 0 to 11 hold one month slot each: column 1 is the start and column 2 the end, both as
    ''' yyyy-MM-dd. Slots past the Hasta date hold a single space instead.
    ''' </summary>
    Dim ArrFeh(13, 2) As String
    Dim x1, x2 As Integer
    Dim SavFehPrc, SavFehDes, SavFehHas As String
    Dim HayError, YaInicio As Boolean
    Dim TxtError, StrLibre As String
    Dim StrDato As String = ""
    Dim StrCamp As String = "VtaMes"
    Dim StrDesd, StrHast, StrComu, Xx As String
    Dim ConAge As String = ""
    Dim ConTip As String = ""

    ''' <summary>
    ''' Slots 0 to 11 collect the monthly sums and slot 12 collects VtaTotal, matching result
    ''' columns 5 to 17.
    ''' </summary>
    Dim TotVta(13) As Decimal, WrkMonto As Decimal

    ''' <summary>
    ''' The trailing space in each table name is needed because the SQL is built by direct
    ''' concatenation, as in "From " &amp; tInv34m &amp; "Where".
    ''' </summary>
    Dim tInv02a As String = "INV02AGE "
    Dim tInv10t As String = "INV10TIP "

    Dim tInv21f As String = "INV21Fab "

    Dim tInv22e As String = "INV22Exi "

    Dim tInv34m As String = "INV34MOV "

    ''' <summary>
    ''' ShowDialog blocks until the form closes, so the function returns "OK" only after the user
    ''' leaves the screen.
    ''' </summary>
    Public Function FactIn3406m() As String
        Me.Text += ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        PrgTitulo = Me.Name & PrgTitulo
        Pon_Libreria()

        SavCia = FacDTMem.ww01a.I01Cia
        LblCiaNam.Text = FacDTMem.ww01a.I01Nom
        FechaHoy = FacDTMem.ww00a.I00Hoy
        LblFecha.Text = String.Format("{0:dd-MMM-yyyy}", FechaHoy)

        Arma_Fecha()
        Me.ShowDialog()

        Return "OK"
    End Function

    Private Sub Pon_Libreria()
        ' With engine 3, each table name gets the library name and a dot as a prefix.
        If Conex.parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv10t = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv10t

            tInv21f = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21f

            tInv22e = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv22e
            tInv34m = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34m
        End If

    End Sub

    Private Sub Arma_Fecha()
        ' The start is the first day of month I01Pmm of the current year, and the end is the last
        ' day of the previous month. For example, if today is in March and I01Pmm is 7, the end is
        ' the last day of February. July 1 of this year is later than that, so the start moves
        ' back one year.
        FechaInicioContable = DateSerial(Now.Year, FacDTMem.ww01a.I01Pmm, 1)
        FechaFinalContable = DateSerial(Now.Year, Now.Month, 1).AddDays(-1)
        If FechaFinalContable < FechaInicioContable Then
            FechaInicioContable = FechaInicioContable.AddYears(-1)
        End If

        DateDesde.Value = FechaInicioContable
        DateHasta.Value = FechaFinalContable

    End Sub

    Private Sub ValidarDatos()
        Cursor = Cursors.WaitCursor
        HayError = False
        ' Once YaInicio is set, later currency toggles re-run the search.
        YaInicio = True

        If HayError = False Then
            ValidaAge()
        End If

        If HayError = False Then
            ValidaTip()
        End If

        If HayError = False Then
            ValidaFeh()
        End If

        If HayError = False Then
            UbicaInv34()
        End If

        Cursor = Cursors.Default

    End Sub
    Private Sub ValidaAge()
        SavAge = 0
        If TxtAge.Text.Length > 0 Then
            ' Implicit conversion of the text; the KeyPress filter limits the box to digits and
            ' backspace. A value of zero means no agency filter, so the box is cleared.
            SavAge = TxtAge.Text
        End If
        If SavAge = 0 Then
            TxtAge.Text = ""
        End If

    End Sub

    Private Sub ValidaTip()
        SavTip = 0
        If TxtTip.Text.Length > 0 Then
            SavTip = TxtTip.Text
        End If
        If SavTip = 0 Then
            TxtTip.Text = ""
        End If

    End Sub

    Private Sub ValidaFeh()
        SavFehDes = DateDesde.Value.ToString("yyyy-MM-dd")
        SavFehHas = DateHasta.Value.ToString("yyyy-MM-dd")
        ' Strings in yyyy-MM-dd form sort the same way as the dates they hold.
        If SavFehDes > SavFehHas Then
            TxtError = "Fecha DESDE no puede ser mayor a Fecha HASTA"
            HayError = True
            MsgBox(TxtError, MsgBoxStyle.Exclamation, PrgTitulo)
            DateDesde.Focus()
            Exit Sub
        End If

        Arma_Arr_Feh()

    End Sub

    Private Sub Arma_Arr_Feh()
        Dim Hasta As Date = DateHasta.Value
        WrkFeh = DateDesde.Value
        ' Each slot runs from WrkFeh to one month later minus a day. A start of the 15th gives the
        ' 15th to the 14th of the next month, and the next slot starts on the 15th again.
        For x1 = 0 To 11
            If WrkFeh > Hasta Then
                ArrFeh(x1, 1) = " "
                ArrFeh(x1, 2) = " "
            Else
                ArrFeh(x1, 1) = WrkFeh.ToString("yyyy-MM-dd")
                WrkFeh = WrkFeh.AddMonths(1)
                WrkFeh = WrkFeh.AddDays(-1)
                ArrFeh(x1, 2) = WrkFeh.ToString("yyyy-MM-dd")
                WrkFeh = WrkFeh.AddDays(1)
            End If
        Next

        ' WrkFeh goes back to the end of the last filled slot. Hasta is then widened to finish
        ' that slot, or cut to the end of slot 11 when the range is longer than twelve months, and
        ' SavFehHas follows.
        WrkFeh = WrkFeh.AddDays(-1)
        If WrkFeh <> Hasta Then
            DateHasta.Value = WrkFeh
            SavFehHas = DateHasta.Value.ToString("yyyy-MM-dd")
        End If


    End Sub


    Private Sub UbicaInv34()
        ConAge = ""
        ConTip = ""
        ' A zero agency or type adds no condition, so all agencies or types are included.
        If SavAge > 0 Then
            ConAge = " and I02AGE = " & SavAge
        End If
        If SavTip > 0 Then
            ConTip = " and I10TIP = " & SavTip
        End If

        Arma_Sel_Meses()

        DTw = Conex.LeerLibre(StrLibre)

        Suma_Columna()
        EditaDT()

    End Sub

    Private Sub Suma_Columna()

        For x1 = 0 To 12
            TotVta(x1) = 0
        Next
        If DTw.Rows.Count < 1 Then
            Exit Sub
        End If

        x2 = 5
        For Each Dr In DTw.Rows
            ' The query puts five key and name columns first, so column index minus 5 gives the
            ' TotVta slot (0 to 12). A null cell from a month without movements, or a blank
            ' placeholder, fails to convert and counts as 0.
            For x3 As Integer = x2 To DTw.Columns.Count - 1
                x1 = x3 - x2
                Try
                    WrkMonto = Dr(x3)
                Catch ex As Exception
                    WrkMonto = 0
                End Try
                TotVta(x1) += WrkMonto
            Next
        Next

    End Sub

    Private Sub Arma_Sel_Meses()

        ' The amount summed is gross plus two discount fields, in USD or in local currency.
        If CBUsd.Checked = True Then
            LblMoneda.Text = "Moneda: USD"
            StrDato = ", Sum(I34BruD+I34Dc1D+I34Dc2D) As "
        Else
            LblMoneda.Text = "Moneda: Bs."
            StrDato = ", Sum(I34Bru+I34Dc1+I34Dc2) As "
        End If

        StrCamp = "VtaTotal "
        Xx = "x99"

        StrDesd = DateDesde.Value.ToString("yyyy-MM-dd")
        StrHast = DateHasta.Value.ToString("yyyy-MM-dd")
        ' Every agency is paired with every type that has I10Tip > 0. The inner join on the whole
        ' range supplies VtaTotal under alias x99 and keeps only the pairs with movements in the
        ' range.
        StrComu = "Inner Join(Select I34Cia, I34Age, I34Tip" & StrDato & StrCamp & "From " & tInv34m & "Where I34Feh between '" & StrDesd & "' and '" & StrHast & "' Group by I34CIA, I34Age, I34Tip) As " & Xx & " On " & Xx & ".I34Cia = I02Cia And " & Xx & ".I34Age = I02Age And " & Xx & ".I34Tip = I10Tip "
        StrLibre = "Select I02Cia, I02Age, I10Tip, I02NAM, I10NAM, VtaMes00, VtaMes01, VtaMes02, VtaMes03, VtaMes04, VtaMes05, VtaMes06, VtaMes07, VtaMes08, VtaMes09, VtaMes10, VtaMes11, VtaTotal " &
                   "From " & tInv02a & "a Join " & tInv10t & "b On I10Tip > 0 " & StrComu

        ' Each filled slot adds a left join aliased xNN that provides column VtaMesNN. For an
        ' empty slot, the select item becomes ''VtaMesNN, an empty literal under the same name, so
        ' the column positions stay fixed.
        For x1 = 0 To 11
            StrDesd = ArrFeh(x1, 1)
            StrHast = ArrFeh(x1, 2)
            Xx = x1.ToString
            If Xx.Length < 2 Then
                Xx = "0" & Xx
            End If
            StrCamp = "VtaMes" & Xx
            Xx = "x" & Xx

            ' Empty slots hold " ", which has length 1; filled slots hold 10 characters.
            If StrDesd.Length <> 10 Then
                StrLibre = StrLibre.Replace(StrCamp, "''" & StrCamp)
            Else
                StrComu = "Left Join(Select I34Cia, I34Age, I34Tip" & StrDato & StrCamp & " From " & tInv34m & "Where I34Feh between '" & StrDesd & "' and '" & StrHast & "' Group by I34CIA, I34Age, I34Tip) As " & Xx & " On " & Xx & ".I34Cia = I02Cia And " & Xx & ".I34Age = I02Age And " & Xx & ".I34Tip = I10Tip "
                StrLibre += StrComu
            End If

        Next
        ' The WHERE and ORDER BY go at the end, after all the joins.
        StrLibre += "Where I02CIA = " & SavCia & ConAge & ConTip & " Order by I02Cia, I02AGE, I10Tip "

    End Sub

    Private Sub EditaDT()
        LblTot00.Text = Format(TotVta(0), "N2")
        LblTot01.Text = Format(TotVta(1), "N2")
        LblTot02.Text = Format(TotVta(2), "N2")
        LblTot03.Text = Format(TotVta(3), "N2")
        LblTot04.Text = Format(TotVta(4), "N2")
        LblTot05.Text = Format(TotVta(5), "N2")
        LblTot06.Text = Format(TotVta(6), "N2")
        LblTot07.Text = Format(TotVta(7), "N2")
        LblTot08.Text = Format(TotVta(8), "N2")
        LblTot09.Text = Format(TotVta(9), "N2")
        LblTot10.Text = Format(TotVta(10), "N2")
        LblTot11.Text = Format(TotVta(11), "N2")
        LblTot12.Text = Format(TotVta(12), "N2")

        ' Names become a two-digit code plus the first three letters; agency 7 "Norte" shows as
        ' "07-Nor". AcceptChanges then clears the pending row edits.
        For Each Fila As Object In DTw.Rows
            Fila.Item("I02NAM") = Strings.Right("0" & Fila.Item("I02AGE"), 2) & "-" & Strings.Left(Fila.Item("I02NAM"), 3)
            Fila.Item("I10NAM") = Strings.Right("0" & Fila.Item("I10TIP"), 2) & "-" & Strings.Left(Fila.Item("I10NAM"), 3)
        Next
        DTw.AcceptChanges()

        DgInv34.AutoGenerateColumns = False
        DgInv34.DataSource = DTw

        ' Headers of grid columns 2 to 13 follow the month slots, shown as "Mes: yyyy-MM", or stay
        ' blank for empty slots.
        For x1 = 0 To 11
            If ArrFeh(x1, 1).Length >= 10 Then
                DgInv34.Columns(x1 + 2).HeaderText = "Mes: " & ArrFeh(x1, 1).Substring(0, 7)
            Else
                DgInv34.Columns(x1 + 2).HeaderText = " "

            End If
        Next

    End Sub

    Private Sub Ver_Detalle(pAge As Integer, pTip As Integer)
        ' The summary form stays hidden while the detail runs for this agency and type over the
        ' same validated date range.
        Me.Visible = False
        Cursor = Cursors.WaitCursor
        Dim Rut As New In3306a
        Rut.Prg_In3306a_Clt(0, pAge, pTip, SavFehDes, SavFehHas)
        Cursor = Cursors.Default
        Me.Visible = True
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidarDatos()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtAge.KeyPress, TxtTip.KeyPress
        Dim Tecla As Char = e.KeyChar
        ' Only digits and backspace reach the text box; any other key is discarded.
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CBUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CBUsd.CheckedChanged
        ' Before the first search, toggling the currency does nothing; after it, the search runs
        ' again so the amounts and the currency label match.
        If YaInicio = False Then
            Exit Sub
        End If
        ValidarDatos()
    End Sub

    Private Sub DGInv34_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv34.CellClick
        ' Only a click in a data row on column BTNVER opens the detail, using the agency and type
        ' of the bound row.
        If DgInv34.Rows.Count < 1 Then
            Exit Sub
        End If
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        Dim CelCol As Integer = e.ColumnIndex
        If CelCol < 0 Then
            Exit Sub
        End If

        Dim ColNam As String = DgInv34.Columns(CelCol).Name.Trim.ToUpper

        Select Case ColNam
            Case "BTNVER"
                Ver_Detalle(DgInv34.CurrentRow.DataBoundItem("I02AGE"), DgInv34.CurrentRow.DataBoundItem("I10TIP"))

            Case Else

        End Select

    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        ' Prints the grid as it is shown, with the program title.
        Dim DGP As New PrintDGV
        DGP.Print_DataGridView(DgInv34, PrgTitulo)
    End Sub
End Class
