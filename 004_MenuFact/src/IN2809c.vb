' Shows one product's accumulated monthly inventory rows up to a chosen month end, with totals for
' purchases, movements, sales and monthly cost. FactIN2809c stores the product key and date, fills
' the product labels and then runs the date normalisation and query before it opens the form
' modally. Ubicar_Datos loads the rows, binds them to the grid and caches the column sums in
' fields. Mostrar_Columnas shows the B or D currency columns and labels from those cached sums.
' The search button repeats the normalisation and query, and grid clicks open other forms for the
' same product.
Imports SaguFact

Public Class IN2809c
    Private PrgTitulo As String = "Resumen Mensual Por Producto"
    Private ww21f As clInv21 = Nothing
    Private DtWk As DataTable = Nothing
    Private Dt22 As DataTable = Nothing

    Private Fila As DataRow
    ''' <summary>
    ''' This value is taken when the form is created, and FactIN2809c then replaces it with pCia
    ''' before any query runs.
    ''' </summary>
    Private SavCia As Integer = FacDTMem.ww01a.I01Cia
    Private SavTip As Integer = 0
    Private SavCod As Integer = 0
    Private SavPrv As Integer = 0
    Private FechaHas As String = ""
    Private FechaDes As String = "2001-01-01"
    Private wrkFecha As Date


    Private wCanCpa As Integer
    Private wBsMonCpa As Decimal
    Private wUsMonCpa As Decimal

    Private wCanInv As Integer
    Private wCanVta As Integer
    Private wCanMes As Integer
    Private wBsCosMes As Decimal
    Private wUsCosMes As Decimal



    Private Largo As Integer = 0
    Private HayError As Boolean = False
    Private SinData As Boolean = True


    Private TxtError As String
    Private wResp As DialogResult = DialogResult.None

    Private TasaUSD As Decimal = 0
    Private StrLibre As String = ""
    Private StrTabla As String = ""
    Private StrCampos As String
    Private StrFiltro As String
    Private StrOrden As String
    Private StrFilExi As String = ""

    ''' <summary>
    ''' The table names end in a space so that they can be joined straight into SQL text.
    ''' Coloca_Libreria may prefix them with a library name.
    ''' </summary>
    Private tInv21Fab As String = "Inv21Fab "
    Private tInv28Acu As String = "Inv28a "

    ''' <summary>
    ''' This is the entry point. The key fields must be set before Ubicar_Prod and Valida_Todo run,
    ''' because both read them. ShowDialog blocks until the form closes.
    ''' </summary>
    Public Sub FactIN2809c(pCia As Integer, pTip As Integer, pCod As Integer, pPrv As Integer, pFeh As String, Optional pLib As String = "")
        Text = Name & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV

        LblTit.Text = PrgTitulo
        ' This assumes I00Hoy is in yyyy-MM-dd form. The substrings at 8, 4 and 0 rearrange it
        ' into day, then "-MM-", then year.
        LblTit.Text = LblTit.Text.Trim & " Al: " & FacDTMem.ww00a.I00Hoy.Substring(8, 2) &
                                                   FacDTMem.ww00a.I00Hoy.Substring(4, 4) &
                                                   FacDTMem.ww00a.I00Hoy.Substring(0, 4)
        SavCia = pCia
        SavTip = pTip
        SavCod = pCod
        SavPrv = pPrv
        FechaHas = pFeh

        ' The string converts implicitly to Date, so a pFeh that cannot be parsed throws here.
        wrkFecha = FechaHas
        DateHasta.Value = wrkFecha

        TxtLibInv.Text = pLib
        ' A library name shorter than 3 characters falls back to the user's default inventory
        ' library.
        If TxtLibInv.Text.Length < 3 Then TxtLibInv.Text = SegSagu.Wp01a.P01LInvD.Trim
        ' Any level above zero locks the library box against editing.
        If SegSagu.Wp03a.P03aNIV > 0 Then TxtLibInv.ReadOnly = True

        Ubicar_Prod()
        Valida_Todo()
        ShowDialog()
    End Sub

    Private Sub Coloca_Libreria()
        If Conex.parCualMotor = 3 Then
            Dim wLib As String = TxtLibInv.Text.Trim.ToUpper
            ' The name is uppercased first. Any character outside A-Z, 0-9, _, #, @ and $ leaves
            ' the table names as they already were.
            If wLib Like "*[!A-Z0-9_#@$]*" Then Exit Sub
            tInv21Fab = wLib & ".Inv21Fab "
            tInv28Acu = wLib & ".Inv28a "
        End If
    End Sub

    Private Sub Ubicar_Prod()
        ww21f = New clInv21
        ww21f.I21Cia = SavCia
        ww21f.I21Tip = SavTip
        ww21f.I21Cod = SavCod
        ww21f.I21Prv = SavPrv
        ww21f.LeeReg()
        ' If the product is not found, the labels keep their design values, but the query still
        ' runs later.
        If Not ww21f.Existe Then Exit Sub

        LblTip.Text = ww21f.I21Tip & "-" & ww21f.I21Cod & "-" & ww21f.I21Prv
        LblFab.Text = ww21f.I21Fab
        LblNam.Text = ww21f.I21Nam
    End Sub

    Private Sub Valida_Todo()
        HayError = False
        TxtError = ""
        If Not HayError Then Valida_Feh()
        If Not HayError Then Ubicar_Datos()
    End Sub

    Private Sub Valida_Feh()
        wrkFecha = DateHasta.Value.Date
        FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)
        ' The chosen date is cut to the first of its month, moved forward one month and then back
        ' one day. Any day in a leap-year February therefore becomes the 29th.
        FechaHas = FechaHas.Substring(0, 8) & "01"

        wrkFecha = FechaHas
        wrkFecha = wrkFecha.AddMonths(1)
        wrkFecha = wrkFecha.AddDays(-1)

        FechaHas = String.Format("{0:yyyy-MM-dd}", wrkFecha)

        ' The normalised month end is written back so the picker shows the date actually used.
        DateHasta.Value = wrkFecha
    End Sub

    '**********************************************
    '*   Cuerpo de Datos
    '**********************************************

    Private Sub Ubicar_Datos()
        Me.Cursor = Cursors.WaitCursor

        Coloca_Libreria()
        ' The query returns every month up to FechaHas, newest first. The string values come from
        ' integer fields and a date formatted by this form.
        StrLibre = "Select * " &
                   "FROM  " & tInv28Acu & " " &
                    "Where I28aCia = " & SavCia & " " &
                    "And I28aTip = " & SavTip & " " &
                    "And I28aCod = " & SavCod & " " &
                    "And I28aPrv = " & SavPrv & " " &
                    "And I28aFeh <= '" & FechaHas & "' " &
                    "Order By I28aFeh Desc "
        Dt22 = Conex.LeerLibre(StrLibre)
        ' Only the grid columns defined in the designer are shown.
        DG21.AutoGenerateColumns = False
        DG21.DataSource = Dt22

        LblCanReg.Text = "Registros: " & Dt22.Rows.Count
        '*-----------------------------------------------
        wCanCpa = 0
        wBsMonCpa = 0
        wUsMonCpa = 0

        wCanInv = 0
        wCanVta = 0
        wCanMes = 0
        wBsCosMes = 0
        wUsCosMes = 0
        ' Compute over an empty table would return DBNull and the conversion would fail, so the
        ' sums stay zero when there are no rows.
        If Dt22.Rows.Count > 0 Then
            wCanCpa = Dt22.Compute("Sum(I28CanCpa)", "")
            wBsMonCpa = Dt22.Compute("Sum(I28MonCpaB)", "")
            wUsMonCpa = Dt22.Compute("Sum(I28MonCpaD)", "")

            wCanInv = Dt22.Compute("Sum(I28CanMov)", "")
            wCanVta = Dt22.Compute("Sum(I28CanVta)", "")
            wCanMes = Dt22.Compute("Sum(I28CanTot)", "")
            wBsCosMes = Dt22.Compute("Sum(I28CosMesB)", "")
            wUsCosMes = Dt22.Compute("Sum(I28CosMesD)", "")
        End If
        Mostrar_Columnas()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Every cost column is hidden first and then exactly one currency set is shown, chosen by
    ''' CBVerUsd.
    ''' </summary>
    Private Sub Mostrar_Columnas()
        I28CosIniB.Visible = False
        I28CosIniD.Visible = False

        I28MonCpaB.Visible = False
        I28MonCpaD.Visible = False

        I28CosMesB.Visible = False
        I28CosMesD.Visible = False

        I28CosFinB.Visible = False
        I28CosFinD.Visible = False

        I28CosUniB.Visible = False
        I28CosUniD.Visible = False

        ' The quantity totals are the same in both currency views.
        LblCanCpa.Text = wCanCpa
        LblCanInv.Text = wCanInv
        LblCanVta.Text = wCanVta
        '*-----------------------
        If Not CBVerUsd.Checked Then
            I28CosIniB.Visible = True

            I28MonCpaB.Visible = True

            I28CosMesB.Visible = True

            I28CosFinB.Visible = True

            I28CosUniB.Visible = True

            LblMonCpa.Text = Format$(wBsMonCpa, "N2")
            TotCosMes.Text = Format$(wBsCosMes, "N2")
        Else
            I28CosIniD.Visible = True

            I28MonCpaD.Visible = True

            I28CosMesD.Visible = True

            I28CosFinD.Visible = True

            I28CosUniD.Visible = True

            LblMonCpa.Text = Format$(wUsMonCpa, "N2")
            TotCosMes.Text = Format$(wUsCosMes, "N2")
        End If
    End Sub

    Private Sub DG21_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG21.CellClick
        Dim ww As Decimal = 0
        ' Clicks on a header or on the row-header area give negative indexes and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub

        Dim ix As Integer = e.ColumnIndex
        Dim Columna As String = DG21.Columns(ix).Name.Trim.ToUpper

        If DG21.RowCount > 0 Then
            If DG21.CurrentRow.Index < 0 Then Exit Sub

            ' The opening and closing cost columns open IN2901a for the product as a whole, not
            ' for the clicked month.
            If Columna = "I28COSINIB" Or Columna = "I28COSINID" _
            Or Columna = "I28COSFINB" Or Columna = "I28COSFIND" Then
                Me.Cursor = Cursors.WaitCursor
                Dim Frm As New IN2901a
                Frm.FactIN2901a(SavTip, SavCod, SavPrv)
                Me.Cursor = Cursors.Default
            ElseIf Columna = "BTNVER" Then
                Me.Cursor = Cursors.WaitCursor
                ' The detail view covers the range from the fixed start date up to the clicked
                ' row's month date. The next Valida_Feh rebuilds FechaHas from the picker.
                FechaHas = DG21.CurrentRow.Cells("I28AFEH").Value
                FechaDes = "2001-01-01"
                Dim Frm As New In3406a
                Frm.PrgIN3406a(SavTip, SavCod, SavPrv, " ", 0, FechaDes, FechaHas)
                Me.Cursor = Cursors.Default
            Else
            End If
        Else
        End If
    End Sub

    ''' <summary>
    ''' Switching currency redraws from the cached sums and does not query again.
    ''' </summary>
    Private Sub CBVerUsd_CheckedChanged(sender As Object, e As EventArgs) Handles CBVerUsd.CheckedChanged
        Mostrar_Columnas()
    End Sub

    ''' <summary>
    ''' This reapplies the month-end normalisation and reloads the rows for the current picker date
    ''' and library.
    ''' </summary>
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
