' A Windows form that summarises costs by inventory type. It reads a monthly cost table joined to
' the type names and stops at the month of the chosen end date. FactIN2809a checks the operator
' level and fills the library box. It then calls Valida_Todo, which normalises the dates, reads
' the type filter and calls Ubica_Datos to build and run the SQL and to refresh the grid, its
' height and the total. With no type and zero months, the query keeps only the latest row per
' type; otherwise it lists every row in the range. The view button opens IN2809b for the clicked
' row, and CBUsd switches between the B and D cost columns.
Imports System.Data
Imports System.Data.SqlClient
Imports LanmedexFact


Public Class IN2809a

    Private PrgTitulo As String = "Resumen de Costos a Nivel Nacional (Seleccione la Fecha Fin)"
    Private DtWk As DataTable = Nothing
    Private Dt22 As DataTable = Nothing
    Private Fila As DataRow

    ''' <summary>
    ''' The company is read once, when the form is built, and goes into every query filter.
    ''' </summary>
    Private SavCia As Integer = FacDTMem.ww01a.I01Cia
    Private SavTip As Integer = 0
    Private FechaDes As String = ""
    Private FechaHas As String = ""
    ''' <summary>
    ''' This field is untyped and holds the number of months entered in TxtMeses. It is positive
    ''' again once Valida_Feh returns.
    ''' </summary>
    Private wCanMes = 0
    Private wrkFecha As Date

    ''' <summary>
    ''' Sizing in pixels: Fmt_Siz is the form height outside the grid, DGr_Max caps the visible
    ''' rows, and DGr_Row is the height of one row and of the header.
    ''' </summary>
    Private Fmt_Siz As Int32 = 200
    Private DGr_Max As Int32 = 26
    Private DGr_Row As Int32 = 24
    Private DGr_Siz As Int32 = 0

    Private wBsCosFin As Decimal
    Private wUsCosFin As Decimal

    Private Largo As Int32 = 0
    Private HayError As Boolean = False
    Private SinData As Boolean = True
    Private TxtError As String
    Private wResp As DialogResult = DialogResult.None
    Private TasaUSD As Decimal = 0

    Private StrLibre As String = ""
    Private StrTabla As String = ""
    Dim StrCampos, StrFiltro, StrOrden As String
    Private StrFilExi As String = ""

    ''' <summary>
    ''' Each table name ends in a space so it can be joined straight into the SQL. Coloca_Libreria
    ''' may prefix these names with a library.
    ''' </summary>
    Dim tInv01Cia As String = "Inv01Cia "
    Dim tInv10Tip As String = "Inv10Tip "
    Dim tInv21Fab As String = "Inv21Fab "
    Dim tInv28b As String = "Inv28b "

    Public Sub FactIN2809a()

        Text = Me.Name + ",  Operador: " + SegLanmedex.Wp03a.P03aNombre.Trim +
               ", Nivel: " + CStr(SegLanmedex.Wp03a.P03aNIV)
        ' Characters 8–9, 4–7 and 0–3 are taken in that order, so a yyyy-MM-dd value is shown as
        ' day-month-year.
        LblTit.Text = LblTit.Text.Trim + " Al: " + FacDTMem.ww00a.I00Hoy.Substring(8, 2) + FacDTMem.ww00a.I00Hoy.Substring(4, 4) + FacDTMem.ww00a.I00Hoy.Substring(0, 4)

        ' Levels are compared as strings, and any level above "2" closes the form before it is
        ' shown.
        If SegLanmedex.Wp03a.P03aNIV > "2" Then
            TxtError = "Su Nivel de Clave NO le permite Utilizar este Modulo"
            MessageBox.Show(TxtError, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub
        End If

        TxtLibInv.Text = SegLanmedex.Wp01a.P01LInvD.Trim
        ' Only level "0" may change the library name.
        If SegLanmedex.Wp03a.P03aNIV > "0" Then TxtLibInv.ReadOnly = True


        LblTit.Text = PrgTitulo + vbCrLf + SavCia.ToString + " - " +
            FacDTMem.ww01a.I01Nom.Trim

        ' Data is loaded before ShowDialog, so the grid is already filled when the form opens.
        Valida_Todo()

        ShowDialog()

    End Sub

    ''' <summary>
    ''' Names are qualified only when the engine is 3; otherwise they stay unqualified.
    ''' </summary>
    Private Sub Coloca_Libreria()
        If Conex.parCualMotor = 3 Then
            Dim wLib As String = Nombre_Libreria()
            tInv01Cia = wLib + ".Inv01Cia "
            tInv10Tip = wLib + ".Inv10Tip "
            tInv21Fab = wLib + ".Inv21Fab "
            tInv28b = wLib + ".Inv28b "
        End If
    End Sub

    Private Function Nombre_Libreria() As String
        Dim wLib As String = TxtLibInv.Text.Trim.ToUpper
        ' The upper-cased name is wrapped in double quotes, and any quote inside it is doubled, so
        ' it forms one quoted identifier.
        Return """" + wLib.Replace("""", """""") + """"
    End Function

    ''' <summary>
    ''' The order is fixed: the dates, then the type, then the query. The chain stops if a step sets
    ''' HayError.
    ''' </summary>
    Private Sub Valida_Todo()

        HayError = False
        TxtError = ""

        Valida_Feh()
        If HayError = True Then Exit Sub
        Valida_Tip()
        If HayError = True Then Exit Sub

        Ubica_Datos()
    End Sub

    ''' <summary>
    ''' The end date moves to the last day of its month: any day of a 30-day month becomes the 1st,
    ''' then the 1st of the next month, then the 30th.
    ''' </summary>
    Private Sub Valida_Feh()
        wrkFecha = DateHasta.Value.Date
        FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        FechaHas = FechaHas.Substring(0, 8) + "01"
        wrkFecha = CDate(FechaHas)
        wrkFecha = wrkFecha.AddMonths(1)
        wrkFecha = wrkFecha.AddDays(-1)
        FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        DateHasta.Value = wrkFecha.Date


        ' An empty box counts as zero months.
        If TxtMeses.Text.Length < 1 Then TxtMeses.Text = 0
        wCanMes = TxtMeses.Text
        wCanMes = wCanMes * (-1)
        ' The start date is the day after the end date, moved back N months, minus one day. With N
        ' = 2 this is the last day of the month two before the end month; with N = 0 it equals
        ' FechaHas.
        wrkFecha = wrkFecha.AddDays(1)
        wrkFecha = wrkFecha.AddMonths(wCanMes)
        wrkFecha = wrkFecha.AddDays(-1)
        FechaDes = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        ' The sign is restored so Ubica_Datos can test for zero or positive months.
        wCanMes = wCanMes * (-1)

    End Sub

    Private Sub Valida_Tip()
        SavTip = 0
        ' Text that is not numeric leaves 0, which means all types.
        If IsNumeric(TxtTip.Text) Then SavTip = CInt(TxtTip.Text)
    End Sub

    Private Sub Ubica_Datos()

        Me.Cursor = Cursors.WaitCursor

        Coloca_Libreria()

        ' Both the type and the months must be zero to get the latest-row-per-type query.
        If SavTip = 0 And wCanMes = 0 Then
            Ubica_Datos_UnMes()
        Else
            Ubica_Datos_Varios()
        End If

        Dt22 = Conex.LeerLibre(StrLibre)

        DG21.AutoGenerateColumns = False
        DG21.DataSource = Dt22

        Cal_Size()

        LblCanReg.Text = "Registros: " + CStr(Dt22.Rows.Count)

        wBsCosFin = 0
        wUsCosFin = 0
        ' Totals are computed only in zero-month mode and stay 0 otherwise. Both currencies are
        ' summed so the CBUsd toggle needs no new query.
        If wCanMes < 1 Then
            If Dt22.Rows.Count > 0 Then
                wBsCosFin = Dt22.Compute("Sum(B28CosFinB)", "")
                wUsCosFin = Dt22.Compute("Sum(B28CosFinD)", "")
            End If
        End If

        Mostrar_Columnas()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Ubica_Datos_UnMes()
        StrFiltro = "Where B28aCia = " + CStr(SavCia) + " And B28aFeh <= '" + FechaHas + "' "
        ' This excludes types 90 and above.
        If CBDiv99.Checked Then StrFiltro += " And B28aTip < 90 "


        ' ROW_NUMBER is partitioned by company and type and ordered by date, newest first. Keeping
        ' rn = 1 gives the latest row per type on or before FechaHas, even when that row is older
        ' than the end month.
        StrLibre = "SELECT t.* FROM " +
                   "(SELECT a.*, Trim(I10Nam) as I10Nam, " +
                    "ROW_NUMBER() OVER (PARTITION By B28aCia, B28aTip" & " ORDER By B28aFeh DESC) as rn " +
                    "FROM " + tInv28b + "a Left Join " + tInv10Tip +
                    "On I10Tip = B28aTip " + StrFiltro + ") t " +
                   "WHERE rn = 1 ORDER By t.B28aCia, t.B28aTip"

    End Sub

    Private Sub Ubica_Datos_Varios()
        StrFiltro = "Where b.B28aCia = " + CStr(SavCia) + " And b.B28aFeh >= '" + FechaDes + "' And b.B28aFeh <= '" + FechaHas + "' "
        ' A specific type takes the place of the CBDiv99 filter.
        If SavTip > 0 Then
            StrFiltro += " And b.B28aTip = " + CStr(SavTip)
        Else
            If CBDiv99.Checked Then StrFiltro += " And b.B28aTip < 90 "
        End If
        StrLibre = "Select B28aCia, B28aTip, B28aFeh, B28ExiIni, B28CosIniB, B28CosIniD, B28CanCpa, " +
                    "B28MonCpaB, B28MonCpaD, B28CanMov, B28CanVta, " +
                    " B28CanTot, B28CosMesB, B28CosMesD, B28ExiFin, B28CosFinB, B28CosFinD, " +
                    "Trim(t.I10Nam) as I10Nam " +
                "FROM  " + tInv28b + "b " +
                   "Left Join " + tInv10Tip + "t " +
                   "On t.I10Tip = b.B28aTip "
        ' Within each type, rows run newest first.
        StrLibre += StrFiltro + " Order By B28aCia, B28aTip, B28aFeh desc "

    End Sub

    ''' <summary>
    ''' The row count is clamped to between 1 and DGr_Max, and the grid height is the header plus
    ''' the rows. For 10 rows that is 24 + 240 = 264, and the form is 464. An empty result still
    ''' gets 48.
    ''' </summary>
    Private Sub Cal_Size()
        DGr_Siz = DGr_Max
        If Dt22.Rows.Count < 1 Then
            DGr_Siz = 1
        ElseIf Dt22.Rows.Count < DGr_Max Then
            DGr_Siz = Dt22.Rows.Count
        End If
        DGr_Siz = DGr_Row + (DGr_Siz * DGr_Row)
        DG21.Height = DGr_Siz
        Me.Height = DG21.Height + Fmt_Siz
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' All six cost columns are hidden first, then the three of the chosen currency are shown.
    ''' </summary>
    Private Sub Mostrar_Columnas()

        B28CosIniB.Visible = False
        B28CosIniD.Visible = False
        B28MonCpaB.Visible = False
        B28MonCpaD.Visible = False
        B28CosFinB.Visible = False
        B28CosFinD.Visible = False
        If Not CBUsd.Checked Then
            B28CosIniB.Visible = True
            B28MonCpaB.Visible = True
            B28CosFinB.Visible = True
            LblCosFin.Text = Format(wBsCosFin, "N2")
        Else
            B28CosIniD.Visible = True
            B28MonCpaD.Visible = True
            B28CosFinD.Visible = True
            LblCosFin.Text = Format(wUsCosFin, "N2")
        End If

    End Sub

    Private Sub DG21_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG21.CellClick

        Dim wSuFac As Decimal = 0

        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub

        Dim k = e.ColumnIndex
        Dim cname As String = DG21.Columns(k).Name.Trim.ToUpper

        If DG21.RowCount > 0 Then
            If DG21.CurrentRow.Index >= 0 Then
                ' The type and date come from CurrentRow, not e.RowIndex, and the type text is
                ' converted to Integer implicitly.
                Dim xB28ATIP As Integer = DG21.CurrentRow.Cells("B28ATIP").Value.ToString
                Dim xB28AFEH As String = DG21.CurrentRow.Cells("B28AFEH").Value.ToString
                If cname = "BTNVER" Then
                    Me.Cursor = Cursors.WaitCursor
                    ' The form is hidden before IN2809b is called and shown again once that call
                    ' returns.
                    Me.Visible = False
                    Dim TemIn2809b = New IN2809b
                    TemIn2809b.FactIN2809b_From(xB28ATIP, xB28AFEH, TxtLibInv.Text)
                    Me.Visible = True
                    Me.Cursor = Cursors.Default
                Else
                End If
            Else
            End If
        Else
        End If


    End Sub

    ''' <summary>
    ''' Only digits and backspace get through from the keyboard.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtTip.KeyPress, TxtMeses.KeyPress
        Dim k_KeyChar As Char = e.KeyChar
        ' Backspace is kept, so digits can still be erased.
        If ((k_KeyChar >= "0"c AndAlso k_KeyChar <= "9"c)) Or (k_KeyChar = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Only the visible columns and the total label change; the query is not run again.
    ''' </summary>
    Private Sub CBUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CBUsd.CheckedChanged
        Mostrar_Columnas()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
